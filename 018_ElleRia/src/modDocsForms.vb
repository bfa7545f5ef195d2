''' <summary>
''' Default instances of the special-field dialogs that stand in drabeRex (023), which the screens
''' call by their form names as they do their own forms. A disposed dialog is made anew.
''' </summary>
Module modDocsForms

    Private groupsForm As drabeRex.frmSpecialGroups
    Private fieldsForm As drabeRex.frmSpecialFields

    Friend ReadOnly Property frmSpecialGroups As drabeRex.frmSpecialGroups
        Get
            If groupsForm Is Nothing OrElse groupsForm.IsDisposed Then groupsForm = New drabeRex.frmSpecialGroups
            Return groupsForm
        End Get
    End Property

    Friend ReadOnly Property frmSpecialFields As drabeRex.frmSpecialFields
        Get
            If fieldsForm Is Nothing OrElse fieldsForm.IsDisposed Then fieldsForm = New drabeRex.frmSpecialFields
            Return fieldsForm
        End Get
    End Property
End Module
