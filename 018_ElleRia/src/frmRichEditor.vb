' Shows a DevExpress ribbon rich-text editor as a modal dialog. LoadandConnect first picks a full
' or basic ribbon layout, then blocks in ShowDialog until a save or cancel button sets
' DialogResult and hides the form. The caller reads DialogResult afterward to decide whether to
' keep the edited content. The header/footer design page starts hidden and is shown when header or
' footer editing begins.
Partial Public Class frmRichEditor
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    Friend WithEvents RichEditControl1 As DevExpress.XtraRichEdit.RichEditControl
    Private WithEvents HeaderFooterToolsRibbonPageCategory1 As DevExpress.XtraRichEdit.UI.HeaderFooterToolsRibbonPageCategory
    Friend WithEvents HeaderFooterToolsDesignRibbonPage1 As DevExpress.XtraRichEdit.UI.HeaderFooterToolsDesignRibbonPage
    Friend WithEvents RibbonPageSave As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents PagesRibbonPageGroup1 As DevExpress.XtraRichEdit.UI.PagesRibbonPageGroup
    Friend WithEvents IllustrationsRibbonPageGroup1 As DevExpress.XtraRichEdit.UI.IllustrationsRibbonPageGroup
    Friend WithEvents HeaderFooterRibbonPageGroup1 As DevExpress.XtraRichEdit.UI.HeaderFooterRibbonPageGroup
    Friend WithEvents PageLayoutRibbonPage1 As DevExpress.XtraRichEdit.UI.PageLayoutRibbonPage
    Friend WithEvents SpellChecker1 As DevExpress.XtraSpellChecker.SpellChecker
    Friend WithEvents RibbonPageClose As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents rbSlectAll As DevExpress.XtraBars.BarButtonItem

    ''' <summary>
    ''' BasicEditor runs before ShowDialog because ShowDialog does not return until the form is
    ''' hidden. The ShowDialog result is discarded, so callers read DialogResult from the form
    ''' instead.
    ''' </summary>
    Public Sub LoadandConnect(Optional UseBasic As Boolean = False)
        BasicEditor(UseBasic)
        Me.ShowDialog()
    End Sub

    ''' <summary>
    ''' Hides the header/footer tools. RichEditControl1_StartHeaderFooterEditing shows them again.
    ''' </summary>
    Private Sub RichEditor_Load(sender As Object, e As System.EventArgs)
        Me.HeaderFooterToolsDesignRibbonPage1.Visible = False
        Me.HeaderFooterToolsRibbonPageCategory1.Visible = False

    End Sub

    ''' <summary>
    ''' Checks all text in RichEditControl1 against SpellChecker1's dictionaries.
    ''' </summary>
    Private Sub rbSpellCheck_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs)

        SpellChecker1.Check(RichEditControl1)

    End Sub

    ''' <summary>
    ''' The flag flips two sets of groups in opposite directions. For example, True shows the save
    ''' and close groups and hides the header/footer, illustrations, page-layout and pages groups.
    ''' False does the reverse.
    ''' </summary>
    Private Sub BasicEditor(BasicFeatures As Boolean)

        HeaderFooterRibbonPageGroup1.visible = Not BasicFeatures
        IllustrationsRibbonPageGroup1.visible = Not BasicFeatures
        RibbonPageSave.Visible = BasicFeatures
        RibbonPageClose.visible = BasicFeatures
        Me.PageLayoutRibbonPage1.Visible = Not BasicFeatures
        Me.PagesRibbonPageGroup1.Visible = Not BasicFeatures

    End Sub

    ''' <summary>
    ''' Setting DialogResult ends the modal loop, and Hide keeps the form, so its document stays
    ''' readable after ShowDialog returns.
    ''' </summary>
    Private Sub rbCancel_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs)
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Hide()

    End Sub

    Private Sub rbSave_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs)
        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Hide()

    End Sub

    ''' <summary>
    ''' Reveals the header/footer design page once editing of a header or footer starts.
    ''' </summary>
    Private Sub RichEditControl1_StartHeaderFooterEditing(sender As Object, e As DevExpress.XtraRichEdit.HeaderFooterEditingEventArgs)
        Me.HeaderFooterToolsDesignRibbonPage1.Visible = True
        Me.HeaderFooterToolsRibbonPageCategory1.Visible = True

    End Sub

    ''' <summary>
    ''' The Handles clause binds this to rbSave's click, giving an OK result.
    ''' </summary>
    Private Sub rbSave_ItemClick_1(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbSave.ItemClick
        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Hide()
    End Sub

    ''' <summary>
    ''' The Handles clause binds this to rbCancel's click, giving a Cancel result.
    ''' </summary>
    Private Sub rbCancel_ItemClick_1(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbCancel.ItemClick
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Hide()
    End Sub
End Class
