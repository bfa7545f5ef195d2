''' <summary>
''' The type of frmMainParts' designer field DalreVan, which the tree names but does not hold. The
''' field is never created and none of its members is called, so the class has none.
''' </summary>
Public Class DalreVan
End Class
