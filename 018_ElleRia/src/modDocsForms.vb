''' <summary>
''' Default instances of the special-field dialogs that stand in drabeRex (023), which the screens
''' call by their form names as they do their own forms. A disposed dialog is made anew. The
''' dialogs work on the purchase database, where the documents' special fields (ModuleNo 5000) and
''' the purchasing groups (ModuleNo 7000) are kept.
''' </summary>
Module modDocsForms

    Private groupsForm As drabeRex.frmSpecialGroups
    Private fieldsForm As drabeRex.frmSpecialFields

    Friend ReadOnly Property frmSpecialGroups As drabeRex.frmSpecialGroups
        Get
            drabeRex.modDocsData.DocsConnect = POData.POConnect()
            If groupsForm Is Nothing OrElse groupsForm.IsDisposed Then groupsForm = New drabeRex.frmSpecialGroups
            Return groupsForm
        End Get
    End Property

    Friend ReadOnly Property frmSpecialFields As drabeRex.frmSpecialFields
        Get
            drabeRex.modDocsData.DocsConnect = POData.POConnect()
            If fieldsForm Is Nothing OrElse fieldsForm.IsDisposed Then fieldsForm = New drabeRex.frmSpecialFields
            Return fieldsForm
        End Get
    End Property
End Module
