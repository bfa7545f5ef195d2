Partial Class MCMainDataSet
End Class
