' Part of a designer-generated ribbon form class that holds the designer's components container
' and a set of fixed Short code constants.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmMainTools
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' The ten Tool_ codes run upward in steps of two, from 9002 to 9020, and every instance of the
    ''' form shares them.
    ''' </summary>
    Private Const Tool_Location As Short = 9002
    Private Const Tool_Class As Short = 9004
    Private Const Tool_Storage As Short = 9006
    Private Const Tool_Building As Short = 9008
    Private Const Tool_Maker As Short = 9010
    Private Const Tool_Model As Short = 9012
    Private Const Tool_User1 As Short = 9014
    Private Const Tool_User2 As Short = 9016
    Private Const Tool_User3 As Short = 9018
    Private Const Tool_User4 As Short = 9020

    ''' <summary>
    ''' Tool_Inspect lies outside that sequence, at 9999.
    ''' </summary>
    Private Const Tool_Inspect As Short = 9999

End Class
