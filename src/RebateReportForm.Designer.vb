<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Friend NotInheritable Class RebateReportForm
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal Disposing As Boolean)
        If Disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(Disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer
    Public HelpTips As System.Windows.Forms.ToolTip

    Public WithEvents TxtCY910_6 As System.Windows.Forms.TextBox
    Public WithEvents TxtFY0809_12 As System.Windows.Forms.TextBox
    Public WithEvents TxtFY0809_9 As System.Windows.Forms.TextBox
    Public WithEvents TxtFY0809_7 As System.Windows.Forms.TextBox
    Public WithEvents TxtFY0809_6 As System.Windows.Forms.TextBox
    Public WithEvents TxtFY0809_5 As System.Windows.Forms.TextBox
    Public WithEvents TxtCY910_11 As System.Windows.Forms.TextBox
    Public WithEvents TxtCY910_10 As System.Windows.Forms.TextBox
    Public WithEvents TxtCY910_9 As System.Windows.Forms.TextBox
    Public WithEvents TxtCY910_8 As System.Windows.Forms.TextBox
    Public WithEvents TxtCY910_5 As System.Windows.Forms.TextBox
    Public WithEvents TxtCY910_4 As System.Windows.Forms.TextBox
    Public WithEvents TxtFY0607_3 As System.Windows.Forms.TextBox
    Public WithEvents TxtFY0607_2 As System.Windows.Forms.TextBox
    Public WithEvents TxtFY0607_1 As System.Windows.Forms.TextBox
    Public WithEvents TxtFY0607_0 As System.Windows.Forms.TextBox
    Public WithEvents TxtFY0708_3 As System.Windows.Forms.TextBox
    Public WithEvents TxtFY0708_2 As System.Windows.Forms.TextBox
    Public WithEvents TxtFY0708_1 As System.Windows.Forms.TextBox
    Public WithEvents TxtFY0708_0 As System.Windows.Forms.TextBox
    Public WithEvents TxtFY0809_3 As System.Windows.Forms.TextBox
    Public WithEvents TxtFY0809_2 As System.Windows.Forms.TextBox
    Public WithEvents cmdClose As System.Windows.Forms.Button
    Public WithEvents Frame4 As System.Windows.Forms.GroupBox
    Public WithEvents TxtFY0708_13 As System.Windows.Forms.TextBox
    Public WithEvents TxtFY0708_14 As System.Windows.Forms.TextBox
    Public WithEvents TxtFY0708_15 As System.Windows.Forms.TextBox
    Public WithEvents TxtFY0607_13 As System.Windows.Forms.TextBox
    Public WithEvents TxtFY0607_14 As System.Windows.Forms.TextBox
    Public WithEvents TxtFY0607_15 As System.Windows.Forms.TextBox
    Public WithEvents TxtFY0506_13 As System.Windows.Forms.TextBox
    Public WithEvents TxtFY0506_14 As System.Windows.Forms.TextBox
    Public WithEvents TxtFY0506_15 As System.Windows.Forms.TextBox
    Public WithEvents TxtFY0405_13 As System.Windows.Forms.TextBox
    Public WithEvents TxtFY0405_14 As System.Windows.Forms.TextBox
    Public WithEvents TxtFY0405_15 As System.Windows.Forms.TextBox
    Public WithEvents TxtTotal_13 As System.Windows.Forms.TextBox
    Public WithEvents TxtTotal_14 As System.Windows.Forms.TextBox
    Public WithEvents TxtTotal_15 As System.Windows.Forms.TextBox
    Public WithEvents TxtRebate_13 As System.Windows.Forms.TextBox
    Public WithEvents TxtRebate_14 As System.Windows.Forms.TextBox
    Public WithEvents TxtRebate_15 As System.Windows.Forms.TextBox
    Public WithEvents TxtFY0809_14 As System.Windows.Forms.TextBox
    Public WithEvents TxtFY0809_13 As System.Windows.Forms.TextBox
    Public WithEvents TxtFY0809_15 As System.Windows.Forms.TextBox
    Public WithEvents TxtCY910_13 As System.Windows.Forms.TextBox
    Public WithEvents TxtCY910_14 As System.Windows.Forms.TextBox
    Public WithEvents TxtCY910_15 As System.Windows.Forms.TextBox
    Public WithEvents _LabDescTax_13 As System.Windows.Forms.Label
    Public WithEvents _LabDescTax_14 As System.Windows.Forms.Label
    Public WithEvents _LabDescTax_15 As System.Windows.Forms.Label
    Public WithEvents Frame5 As System.Windows.Forms.GroupBox
    Public WithEvents Label27 As System.Windows.Forms.Label
    Public WithEvents Label26 As System.Windows.Forms.Label
    Public WithEvents _LabDescTax_12 As System.Windows.Forms.Label
    Public WithEvents _LabDescTax_10 As System.Windows.Forms.Label
    Public WithEvents _LabDescTax_9 As System.Windows.Forms.Label
    Public WithEvents _LabDescTax_7 As System.Windows.Forms.Label
    Public WithEvents _LabDescTax_6 As System.Windows.Forms.Label
    Public WithEvents _LabDescTax_5 As System.Windows.Forms.Label
    Public WithEvents Label12 As System.Windows.Forms.Label
    Public WithEvents Label11 As System.Windows.Forms.Label
    Public WithEvents Label10 As System.Windows.Forms.Label
    Public WithEvents Label9 As System.Windows.Forms.Label
    Public WithEvents Label7 As System.Windows.Forms.Label
    Public WithEvents Label6 As System.Windows.Forms.Label
    Public WithEvents _LabDescTax_1 As System.Windows.Forms.Label
    Public WithEvents Label2 As System.Windows.Forms.Label
    Public WithEvents Frame3 As System.Windows.Forms.GroupBox
    Public WithEvents Frame1 As System.Windows.Forms.GroupBox
    Public WithEvents Label18 As System.Windows.Forms.Label
    Public WithEvents Label1 As System.Windows.Forms.Label
    Public WithEvents btn_ExprtExcell As System.Windows.Forms.Button
    Friend WithEvents FolderBrowserDialog1 As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Public WithEvents TxtCY910_7 As System.Windows.Forms.TextBox
    Public WithEvents TxtRebate_12 As System.Windows.Forms.TextBox
    Public WithEvents TxtRebate_11 As System.Windows.Forms.TextBox
    Public WithEvents TxtRebate_10 As System.Windows.Forms.TextBox
    Public WithEvents TxtRebate_9 As System.Windows.Forms.TextBox
    Public WithEvents TxtRebate_8 As System.Windows.Forms.TextBox
    Public WithEvents TxtRebate_7 As System.Windows.Forms.TextBox
    Public WithEvents TxtRebate_6 As System.Windows.Forms.TextBox
    Public WithEvents TxtRebate_5 As System.Windows.Forms.TextBox
    Public WithEvents TxtRebate_4 As System.Windows.Forms.TextBox
    Public WithEvents TxtRebate_3 As System.Windows.Forms.TextBox
    Public WithEvents TxtRebate_2 As System.Windows.Forms.TextBox
    Public WithEvents TxtRebate_1 As System.Windows.Forms.TextBox
    Public WithEvents TxtTotal_12 As System.Windows.Forms.TextBox
    Public WithEvents TxtTotal_11 As System.Windows.Forms.TextBox
    Public WithEvents TxtTotal_10 As System.Windows.Forms.TextBox
    Public WithEvents TxtTotal_9 As System.Windows.Forms.TextBox
    Public WithEvents TxtTotal_8 As System.Windows.Forms.TextBox
    Public WithEvents TxtTotal_7 As System.Windows.Forms.TextBox
    Public WithEvents TxtTotal_6 As System.Windows.Forms.TextBox
    Public WithEvents TxtTotal_5 As System.Windows.Forms.TextBox
    Public WithEvents TxtTotal_4 As System.Windows.Forms.TextBox
    Public WithEvents TxtTotal_3 As System.Windows.Forms.TextBox
    Public WithEvents TxtTotal_2 As System.Windows.Forms.TextBox
    Public WithEvents TxtTotal_1 As System.Windows.Forms.TextBox
    Public WithEvents TxtRebate_0 As System.Windows.Forms.TextBox
    Public WithEvents TxtTotal_0 As System.Windows.Forms.TextBox
    Public WithEvents TxtCY910_12 As System.Windows.Forms.TextBox
    Public WithEvents TxtFY0405_12 As System.Windows.Forms.TextBox
    Public WithEvents TxtFY0405_11 As System.Windows.Forms.TextBox
    Public WithEvents TxtFY0405_10 As System.Windows.Forms.TextBox
    Public WithEvents TxtFY0405_9 As System.Windows.Forms.TextBox
    Public WithEvents TxtFY0405_8 As System.Windows.Forms.TextBox
    Public WithEvents TxtFY0405_7 As System.Windows.Forms.TextBox
    Public WithEvents TxtFY0405_6 As System.Windows.Forms.TextBox
    Public WithEvents TxtFY0405_5 As System.Windows.Forms.TextBox
    Public WithEvents TxtFY0405_4 As System.Windows.Forms.TextBox
    Public WithEvents TxtFY0506_12 As System.Windows.Forms.TextBox
    Public WithEvents TxtFY0506_11 As System.Windows.Forms.TextBox
    Public WithEvents TxtFY0506_10 As System.Windows.Forms.TextBox
    Public WithEvents TxtFY0506_9 As System.Windows.Forms.TextBox
    Public WithEvents TxtFY0506_8 As System.Windows.Forms.TextBox
    Public WithEvents TxtFY0506_7 As System.Windows.Forms.TextBox
    Public WithEvents TxtFY0506_6 As System.Windows.Forms.TextBox
    Public WithEvents TxtFY0506_5 As System.Windows.Forms.TextBox
    Public WithEvents TxtFY0506_4 As System.Windows.Forms.TextBox
    Public WithEvents TxtFY0607_12 As System.Windows.Forms.TextBox
    Public WithEvents TxtFY0607_11 As System.Windows.Forms.TextBox
    Public WithEvents TxtFY0607_10 As System.Windows.Forms.TextBox
    Public WithEvents TxtFY0607_9 As System.Windows.Forms.TextBox
    Public WithEvents TxtFY0607_8 As System.Windows.Forms.TextBox
    Public WithEvents TxtFY0607_7 As System.Windows.Forms.TextBox
    Public WithEvents TxtFY0607_6 As System.Windows.Forms.TextBox
    Public WithEvents TxtFY0607_5 As System.Windows.Forms.TextBox
    Public WithEvents TxtFY0607_4 As System.Windows.Forms.TextBox
    Public WithEvents TxtFY0708_12 As System.Windows.Forms.TextBox
    Public WithEvents TxtFY0708_11 As System.Windows.Forms.TextBox
    Public WithEvents TxtFY0708_10 As System.Windows.Forms.TextBox
    Public WithEvents TxtFY0708_9 As System.Windows.Forms.TextBox
    Public WithEvents TxtFY0708_8 As System.Windows.Forms.TextBox
    Public WithEvents TxtFY0708_7 As System.Windows.Forms.TextBox
    Public WithEvents TxtFY0708_6 As System.Windows.Forms.TextBox
    Public WithEvents TxtFY0708_5 As System.Windows.Forms.TextBox
    Public WithEvents TxtFY0708_4 As System.Windows.Forms.TextBox
    Public WithEvents TxtFY0809_11 As System.Windows.Forms.TextBox
    Public WithEvents TxtFY0809_10 As System.Windows.Forms.TextBox
    Public WithEvents TxtFY0809_8 As System.Windows.Forms.TextBox
    Public WithEvents TxtFY0809_4 As System.Windows.Forms.TextBox
    Public WithEvents TxtFY0405_3 As System.Windows.Forms.TextBox
    Public WithEvents TxtFY0405_2 As System.Windows.Forms.TextBox
    Public WithEvents TxtFY0405_1 As System.Windows.Forms.TextBox
    Public WithEvents TxtFY0405_0 As System.Windows.Forms.TextBox
    Public WithEvents TxtFY0506_3 As System.Windows.Forms.TextBox
    Public WithEvents TxtFY0506_2 As System.Windows.Forms.TextBox
    Public WithEvents TxtFY0506_1 As System.Windows.Forms.TextBox
    Public WithEvents TxtFY0506_0 As System.Windows.Forms.TextBox
    Public WithEvents TxtCY910_3 As System.Windows.Forms.TextBox
    Public WithEvents TxtCY910_2 As System.Windows.Forms.TextBox
    Public WithEvents TxtCY910_1 As System.Windows.Forms.TextBox
    Public WithEvents TxtCY910_0 As System.Windows.Forms.TextBox
    Public WithEvents _LabDescTax_11 As System.Windows.Forms.Label
    Public WithEvents _LabDescTax_8 As System.Windows.Forms.Label
    Public WithEvents _LabDescTax_4 As System.Windows.Forms.Label
    Public WithEvents _LabDescTax_3 As System.Windows.Forms.Label
    Public WithEvents _LabDescTax_2 As System.Windows.Forms.Label
    Public WithEvents _LabDescTax_0 As System.Windows.Forms.Label
    Public WithEvents TxtFY0809_1 As System.Windows.Forms.TextBox
    Public WithEvents TxtFY0809_0 As System.Windows.Forms.TextBox
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents RBtn_M1 As System.Windows.Forms.RadioButton
    Friend WithEvents RBtn_SSC1 As System.Windows.Forms.RadioButton
    Friend WithEvents RBtn_SC1 As System.Windows.Forms.RadioButton
    Friend WithEvents RBtn_F1 As System.Windows.Forms.RadioButton
    Friend WithEvents RBtn_M6 As System.Windows.Forms.RadioButton
    Friend WithEvents RBtn_M5 As System.Windows.Forms.RadioButton
    Friend WithEvents RBtn_M4 As System.Windows.Forms.RadioButton
    Friend WithEvents RBtn_M3 As System.Windows.Forms.RadioButton
    Friend WithEvents RBtn_M2 As System.Windows.Forms.RadioButton
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents RBtn_SSC2 As System.Windows.Forms.RadioButton
    Friend WithEvents RBtn_SC2 As System.Windows.Forms.RadioButton
    Friend WithEvents RBtn_F2 As System.Windows.Forms.RadioButton
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Panel7 As System.Windows.Forms.Panel
    Friend WithEvents Panel8 As System.Windows.Forms.Panel
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents RBtn_F5 As System.Windows.Forms.RadioButton
    Friend WithEvents RBtn_F3 As System.Windows.Forms.RadioButton
    Friend WithEvents RBtn_F4 As System.Windows.Forms.RadioButton
    Friend WithEvents RBtn_F6 As System.Windows.Forms.RadioButton
    Friend WithEvents RBtn_SC3 As System.Windows.Forms.RadioButton
    Friend WithEvents RBtn_SC4 As System.Windows.Forms.RadioButton
    Friend WithEvents RBtn_SC6 As System.Windows.Forms.RadioButton
    Friend WithEvents RBtn_SC5 As System.Windows.Forms.RadioButton
    Friend WithEvents RBtn_SSC6 As System.Windows.Forms.RadioButton
    Friend WithEvents RBtn_SSC5 As System.Windows.Forms.RadioButton
    Friend WithEvents RBtn_SSC3 As System.Windows.Forms.RadioButton
    Friend WithEvents RBtn_SSC4 As System.Windows.Forms.RadioButton
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    'Required by the Windows Form Designer: creates the report screen's controls, one line each.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.SuspendLayout()
        Me._LabDescTax_0 = Place(New Label, Me, "_LabDescTax_0", "1", 265, 15, 54, 20)
        Me._LabDescTax_1 = Place(New Label, Me, "_LabDescTax_1", "2", 323, 15, 54, 20)
        Me._LabDescTax_2 = Place(New Label, Me, "_LabDescTax_2", "3", 381, 15, 54, 20)
        Me._LabDescTax_3 = Place(New Label, Me, "_LabDescTax_3", "4", 439, 15, 54, 20)
        Me._LabDescTax_4 = Place(New Label, Me, "_LabDescTax_4", "5", 497, 15, 54, 20)
        Me._LabDescTax_5 = Place(New Label, Me, "_LabDescTax_5", "6", 555, 15, 54, 20)
        Me._LabDescTax_6 = Place(New Label, Me, "_LabDescTax_6", "7", 613, 15, 54, 20)
        Me._LabDescTax_7 = Place(New Label, Me, "_LabDescTax_7", "8", 671, 15, 54, 20)
        Me._LabDescTax_8 = Place(New Label, Me, "_LabDescTax_8", "9", 729, 15, 54, 20)
        Me._LabDescTax_9 = Place(New Label, Me, "_LabDescTax_9", "10", 787, 15, 54, 20)
        Me._LabDescTax_10 = Place(New Label, Me, "_LabDescTax_10", "11", 845, 15, 54, 20)
        Me._LabDescTax_11 = Place(New Label, Me, "_LabDescTax_11", "12", 903, 15, 54, 20)
        Me._LabDescTax_12 = Place(New Label, Me, "_LabDescTax_12", "13", 961, 15, 54, 20)
        Me._LabDescTax_13 = Place(New Label, Me, "_LabDescTax_13", "14", 1019, 15, 54, 20)
        Me._LabDescTax_14 = Place(New Label, Me, "_LabDescTax_14", "15", 1077, 15, 54, 20)
        Me._LabDescTax_15 = Place(New Label, Me, "_LabDescTax_15", "16", 1135, 15, 54, 20)
        Me.Label1 = Place(New Label, Me, "Label1", "2004-05", 12, 43, 60, 20)
        Me.Panel2 = Place(New Panel, Me, "Panel2", "", 75, 37, 182, 26)
        Me.RBtn_M1 = Place(New RadioButton With {.Checked = True}, Me.Panel2, "RBtn_M1", "M", 0, 3, 45, 20)
        Me.RBtn_F1 = Place(New RadioButton, Me.Panel2, "RBtn_F1", "F", 45, 3, 45, 20)
        Me.RBtn_SC1 = Place(New RadioButton, Me.Panel2, "RBtn_SC1", "SC", 90, 3, 45, 20)
        Me.RBtn_SSC1 = Place(New RadioButton, Me.Panel2, "RBtn_SSC1", "SSC", 135, 3, 45, 20)
        Me.TxtFY0405_0 = Place(New TextBox, Me, "TxtFY0405_0", "", 265, 40, 54, 20)
        Me.TxtFY0405_1 = Place(New TextBox, Me, "TxtFY0405_1", "", 323, 40, 54, 20)
        Me.TxtFY0405_2 = Place(New TextBox, Me, "TxtFY0405_2", "", 381, 40, 54, 20)
        Me.TxtFY0405_3 = Place(New TextBox, Me, "TxtFY0405_3", "", 439, 40, 54, 20)
        Me.TxtFY0405_4 = Place(New TextBox, Me, "TxtFY0405_4", "", 497, 40, 54, 20)
        Me.TxtFY0405_5 = Place(New TextBox, Me, "TxtFY0405_5", "", 555, 40, 54, 20)
        Me.TxtFY0405_6 = Place(New TextBox, Me, "TxtFY0405_6", "", 613, 40, 54, 20)
        Me.TxtFY0405_7 = Place(New TextBox, Me, "TxtFY0405_7", "", 671, 40, 54, 20)
        Me.TxtFY0405_8 = Place(New TextBox, Me, "TxtFY0405_8", "", 729, 40, 54, 20)
        Me.TxtFY0405_9 = Place(New TextBox, Me, "TxtFY0405_9", "", 787, 40, 54, 20)
        Me.TxtFY0405_10 = Place(New TextBox, Me, "TxtFY0405_10", "", 845, 40, 54, 20)
        Me.TxtFY0405_11 = Place(New TextBox, Me, "TxtFY0405_11", "", 903, 40, 54, 20)
        Me.TxtFY0405_12 = Place(New TextBox, Me, "TxtFY0405_12", "", 961, 40, 54, 20)
        Me.TxtFY0405_13 = Place(New TextBox, Me, "TxtFY0405_13", "", 1019, 40, 54, 20)
        Me.TxtFY0405_14 = Place(New TextBox, Me, "TxtFY0405_14", "", 1077, 40, 54, 20)
        Me.TxtFY0405_15 = Place(New TextBox, Me, "TxtFY0405_15", "", 1135, 40, 54, 20)
        Me.Label2 = Place(New Label, Me, "Label2", "2005-06", 12, 73, 60, 20)
        Me.Panel3 = Place(New Panel, Me, "Panel3", "", 75, 67, 182, 26)
        Me.RBtn_M2 = Place(New RadioButton With {.Checked = True}, Me.Panel3, "RBtn_M2", "M", 0, 3, 45, 20)
        Me.RBtn_F2 = Place(New RadioButton, Me.Panel3, "RBtn_F2", "F", 45, 3, 45, 20)
        Me.RBtn_SC2 = Place(New RadioButton, Me.Panel3, "RBtn_SC2", "SC", 90, 3, 45, 20)
        Me.RBtn_SSC2 = Place(New RadioButton, Me.Panel3, "RBtn_SSC2", "SSC", 135, 3, 45, 20)
        Me.TxtFY0506_0 = Place(New TextBox, Me, "TxtFY0506_0", "", 265, 70, 54, 20)
        Me.TxtFY0506_1 = Place(New TextBox, Me, "TxtFY0506_1", "", 323, 70, 54, 20)
        Me.TxtFY0506_2 = Place(New TextBox, Me, "TxtFY0506_2", "", 381, 70, 54, 20)
        Me.TxtFY0506_3 = Place(New TextBox, Me, "TxtFY0506_3", "", 439, 70, 54, 20)
        Me.TxtFY0506_4 = Place(New TextBox, Me, "TxtFY0506_4", "", 497, 70, 54, 20)
        Me.TxtFY0506_5 = Place(New TextBox, Me, "TxtFY0506_5", "", 555, 70, 54, 20)
        Me.TxtFY0506_6 = Place(New TextBox, Me, "TxtFY0506_6", "", 613, 70, 54, 20)
        Me.TxtFY0506_7 = Place(New TextBox, Me, "TxtFY0506_7", "", 671, 70, 54, 20)
        Me.TxtFY0506_8 = Place(New TextBox, Me, "TxtFY0506_8", "", 729, 70, 54, 20)
        Me.TxtFY0506_9 = Place(New TextBox, Me, "TxtFY0506_9", "", 787, 70, 54, 20)
        Me.TxtFY0506_10 = Place(New TextBox, Me, "TxtFY0506_10", "", 845, 70, 54, 20)
        Me.TxtFY0506_11 = Place(New TextBox, Me, "TxtFY0506_11", "", 903, 70, 54, 20)
        Me.TxtFY0506_12 = Place(New TextBox, Me, "TxtFY0506_12", "", 961, 70, 54, 20)
        Me.TxtFY0506_13 = Place(New TextBox, Me, "TxtFY0506_13", "", 1019, 70, 54, 20)
        Me.TxtFY0506_14 = Place(New TextBox, Me, "TxtFY0506_14", "", 1077, 70, 54, 20)
        Me.TxtFY0506_15 = Place(New TextBox, Me, "TxtFY0506_15", "", 1135, 70, 54, 20)
        Me.Label3 = Place(New Label, Me, "Label3", "2006-07", 12, 103, 60, 20)
        Me.Panel4 = Place(New Panel, Me, "Panel4", "", 75, 97, 182, 26)
        Me.RBtn_M3 = Place(New RadioButton With {.Checked = True}, Me.Panel4, "RBtn_M3", "M", 0, 3, 45, 20)
        Me.RBtn_F3 = Place(New RadioButton, Me.Panel4, "RBtn_F3", "F", 45, 3, 45, 20)
        Me.RBtn_SC3 = Place(New RadioButton, Me.Panel4, "RBtn_SC3", "SC", 90, 3, 45, 20)
        Me.RBtn_SSC3 = Place(New RadioButton, Me.Panel4, "RBtn_SSC3", "SSC", 135, 3, 45, 20)
        Me.TxtFY0607_0 = Place(New TextBox, Me, "TxtFY0607_0", "", 265, 100, 54, 20)
        Me.TxtFY0607_1 = Place(New TextBox, Me, "TxtFY0607_1", "", 323, 100, 54, 20)
        Me.TxtFY0607_2 = Place(New TextBox, Me, "TxtFY0607_2", "", 381, 100, 54, 20)
        Me.TxtFY0607_3 = Place(New TextBox, Me, "TxtFY0607_3", "", 439, 100, 54, 20)
        Me.TxtFY0607_4 = Place(New TextBox, Me, "TxtFY0607_4", "", 497, 100, 54, 20)
        Me.TxtFY0607_5 = Place(New TextBox, Me, "TxtFY0607_5", "", 555, 100, 54, 20)
        Me.TxtFY0607_6 = Place(New TextBox, Me, "TxtFY0607_6", "", 613, 100, 54, 20)
        Me.TxtFY0607_7 = Place(New TextBox, Me, "TxtFY0607_7", "", 671, 100, 54, 20)
        Me.TxtFY0607_8 = Place(New TextBox, Me, "TxtFY0607_8", "", 729, 100, 54, 20)
        Me.TxtFY0607_9 = Place(New TextBox, Me, "TxtFY0607_9", "", 787, 100, 54, 20)
        Me.TxtFY0607_10 = Place(New TextBox, Me, "TxtFY0607_10", "", 845, 100, 54, 20)
        Me.TxtFY0607_11 = Place(New TextBox, Me, "TxtFY0607_11", "", 903, 100, 54, 20)
        Me.TxtFY0607_12 = Place(New TextBox, Me, "TxtFY0607_12", "", 961, 100, 54, 20)
        Me.TxtFY0607_13 = Place(New TextBox, Me, "TxtFY0607_13", "", 1019, 100, 54, 20)
        Me.TxtFY0607_14 = Place(New TextBox, Me, "TxtFY0607_14", "", 1077, 100, 54, 20)
        Me.TxtFY0607_15 = Place(New TextBox, Me, "TxtFY0607_15", "", 1135, 100, 54, 20)
        Me.Label4 = Place(New Label, Me, "Label4", "2007-08", 12, 133, 60, 20)
        Me.Panel5 = Place(New Panel, Me, "Panel5", "", 75, 127, 182, 26)
        Me.RBtn_M4 = Place(New RadioButton With {.Checked = True}, Me.Panel5, "RBtn_M4", "M", 0, 3, 45, 20)
        Me.RBtn_F4 = Place(New RadioButton, Me.Panel5, "RBtn_F4", "F", 45, 3, 45, 20)
        Me.RBtn_SC4 = Place(New RadioButton, Me.Panel5, "RBtn_SC4", "SC", 90, 3, 45, 20)
        Me.RBtn_SSC4 = Place(New RadioButton, Me.Panel5, "RBtn_SSC4", "SSC", 135, 3, 45, 20)
        Me.TxtFY0708_0 = Place(New TextBox, Me, "TxtFY0708_0", "", 265, 130, 54, 20)
        Me.TxtFY0708_1 = Place(New TextBox, Me, "TxtFY0708_1", "", 323, 130, 54, 20)
        Me.TxtFY0708_2 = Place(New TextBox, Me, "TxtFY0708_2", "", 381, 130, 54, 20)
        Me.TxtFY0708_3 = Place(New TextBox, Me, "TxtFY0708_3", "", 439, 130, 54, 20)
        Me.TxtFY0708_4 = Place(New TextBox, Me, "TxtFY0708_4", "", 497, 130, 54, 20)
        Me.TxtFY0708_5 = Place(New TextBox, Me, "TxtFY0708_5", "", 555, 130, 54, 20)
        Me.TxtFY0708_6 = Place(New TextBox, Me, "TxtFY0708_6", "", 613, 130, 54, 20)
        Me.TxtFY0708_7 = Place(New TextBox, Me, "TxtFY0708_7", "", 671, 130, 54, 20)
        Me.TxtFY0708_8 = Place(New TextBox, Me, "TxtFY0708_8", "", 729, 130, 54, 20)
        Me.TxtFY0708_9 = Place(New TextBox, Me, "TxtFY0708_9", "", 787, 130, 54, 20)
        Me.TxtFY0708_10 = Place(New TextBox, Me, "TxtFY0708_10", "", 845, 130, 54, 20)
        Me.TxtFY0708_11 = Place(New TextBox, Me, "TxtFY0708_11", "", 903, 130, 54, 20)
        Me.TxtFY0708_12 = Place(New TextBox, Me, "TxtFY0708_12", "", 961, 130, 54, 20)
        Me.TxtFY0708_13 = Place(New TextBox, Me, "TxtFY0708_13", "", 1019, 130, 54, 20)
        Me.TxtFY0708_14 = Place(New TextBox, Me, "TxtFY0708_14", "", 1077, 130, 54, 20)
        Me.TxtFY0708_15 = Place(New TextBox, Me, "TxtFY0708_15", "", 1135, 130, 54, 20)
        Me.Label5 = Place(New Label, Me, "Label5", "2008-09", 12, 163, 60, 20)
        Me.Panel6 = Place(New Panel, Me, "Panel6", "", 75, 157, 182, 26)
        Me.RBtn_M5 = Place(New RadioButton With {.Checked = True}, Me.Panel6, "RBtn_M5", "M", 0, 3, 45, 20)
        Me.RBtn_F5 = Place(New RadioButton, Me.Panel6, "RBtn_F5", "F", 45, 3, 45, 20)
        Me.RBtn_SC5 = Place(New RadioButton, Me.Panel6, "RBtn_SC5", "SC", 90, 3, 45, 20)
        Me.RBtn_SSC5 = Place(New RadioButton, Me.Panel6, "RBtn_SSC5", "SSC", 135, 3, 45, 20)
        Me.TxtFY0809_0 = Place(New TextBox, Me, "TxtFY0809_0", "", 265, 160, 54, 20)
        Me.TxtFY0809_1 = Place(New TextBox, Me, "TxtFY0809_1", "", 323, 160, 54, 20)
        Me.TxtFY0809_2 = Place(New TextBox, Me, "TxtFY0809_2", "", 381, 160, 54, 20)
        Me.TxtFY0809_3 = Place(New TextBox, Me, "TxtFY0809_3", "", 439, 160, 54, 20)
        Me.TxtFY0809_4 = Place(New TextBox, Me, "TxtFY0809_4", "", 497, 160, 54, 20)
        Me.TxtFY0809_5 = Place(New TextBox, Me, "TxtFY0809_5", "", 555, 160, 54, 20)
        Me.TxtFY0809_6 = Place(New TextBox, Me, "TxtFY0809_6", "", 613, 160, 54, 20)
        Me.TxtFY0809_7 = Place(New TextBox, Me, "TxtFY0809_7", "", 671, 160, 54, 20)
        Me.TxtFY0809_8 = Place(New TextBox, Me, "TxtFY0809_8", "", 729, 160, 54, 20)
        Me.TxtFY0809_9 = Place(New TextBox, Me, "TxtFY0809_9", "", 787, 160, 54, 20)
        Me.TxtFY0809_10 = Place(New TextBox, Me, "TxtFY0809_10", "", 845, 160, 54, 20)
        Me.TxtFY0809_11 = Place(New TextBox, Me, "TxtFY0809_11", "", 903, 160, 54, 20)
        Me.TxtFY0809_12 = Place(New TextBox, Me, "TxtFY0809_12", "", 961, 160, 54, 20)
        Me.TxtFY0809_13 = Place(New TextBox, Me, "TxtFY0809_13", "", 1019, 160, 54, 20)
        Me.TxtFY0809_14 = Place(New TextBox, Me, "TxtFY0809_14", "", 1077, 160, 54, 20)
        Me.TxtFY0809_15 = Place(New TextBox, Me, "TxtFY0809_15", "", 1135, 160, 54, 20)
        Me.Label6 = Place(New Label, Me, "Label6", "2009-10", 12, 193, 60, 20)
        Me.Panel7 = Place(New Panel, Me, "Panel7", "", 75, 187, 182, 26)
        Me.RBtn_M6 = Place(New RadioButton With {.Checked = True}, Me.Panel7, "RBtn_M6", "M", 0, 3, 45, 20)
        Me.RBtn_F6 = Place(New RadioButton, Me.Panel7, "RBtn_F6", "F", 45, 3, 45, 20)
        Me.RBtn_SC6 = Place(New RadioButton, Me.Panel7, "RBtn_SC6", "SC", 90, 3, 45, 20)
        Me.RBtn_SSC6 = Place(New RadioButton, Me.Panel7, "RBtn_SSC6", "SSC", 135, 3, 45, 20)
        Me.TxtCY910_0 = Place(New TextBox, Me, "TxtCY910_0", "", 265, 190, 54, 20)
        Me.TxtCY910_1 = Place(New TextBox, Me, "TxtCY910_1", "", 323, 190, 54, 20)
        Me.TxtCY910_2 = Place(New TextBox, Me, "TxtCY910_2", "", 381, 190, 54, 20)
        Me.TxtCY910_3 = Place(New TextBox, Me, "TxtCY910_3", "", 439, 190, 54, 20)
        Me.TxtCY910_4 = Place(New TextBox, Me, "TxtCY910_4", "", 497, 190, 54, 20)
        Me.TxtCY910_5 = Place(New TextBox, Me, "TxtCY910_5", "", 555, 190, 54, 20)
        Me.TxtCY910_6 = Place(New TextBox, Me, "TxtCY910_6", "", 613, 190, 54, 20)
        Me.TxtCY910_7 = Place(New TextBox, Me, "TxtCY910_7", "", 671, 190, 54, 20)
        Me.TxtCY910_8 = Place(New TextBox, Me, "TxtCY910_8", "", 729, 190, 54, 20)
        Me.TxtCY910_9 = Place(New TextBox, Me, "TxtCY910_9", "", 787, 190, 54, 20)
        Me.TxtCY910_10 = Place(New TextBox, Me, "TxtCY910_10", "", 845, 190, 54, 20)
        Me.TxtCY910_11 = Place(New TextBox, Me, "TxtCY910_11", "", 903, 190, 54, 20)
        Me.TxtCY910_12 = Place(New TextBox, Me, "TxtCY910_12", "", 961, 190, 54, 20)
        Me.TxtCY910_13 = Place(New TextBox, Me, "TxtCY910_13", "", 1019, 190, 54, 20)
        Me.TxtCY910_14 = Place(New TextBox, Me, "TxtCY910_14", "", 1077, 190, 54, 20)
        Me.TxtCY910_15 = Place(New TextBox, Me, "TxtCY910_15", "", 1135, 190, 54, 20)
        Me.Label7 = Place(New Label, Me, "Label7", "Total", 12, 223, 60, 20)
        Me.TxtTotal_0 = Place(New TextBox, Me, "TxtTotal_0", "", 265, 220, 54, 20)
        Me.TxtTotal_1 = Place(New TextBox, Me, "TxtTotal_1", "", 323, 220, 54, 20)
        Me.TxtTotal_2 = Place(New TextBox, Me, "TxtTotal_2", "", 381, 220, 54, 20)
        Me.TxtTotal_3 = Place(New TextBox, Me, "TxtTotal_3", "", 439, 220, 54, 20)
        Me.TxtTotal_4 = Place(New TextBox, Me, "TxtTotal_4", "", 497, 220, 54, 20)
        Me.TxtTotal_5 = Place(New TextBox, Me, "TxtTotal_5", "", 555, 220, 54, 20)
        Me.TxtTotal_6 = Place(New TextBox, Me, "TxtTotal_6", "", 613, 220, 54, 20)
        Me.TxtTotal_7 = Place(New TextBox, Me, "TxtTotal_7", "", 671, 220, 54, 20)
        Me.TxtTotal_8 = Place(New TextBox, Me, "TxtTotal_8", "", 729, 220, 54, 20)
        Me.TxtTotal_9 = Place(New TextBox, Me, "TxtTotal_9", "", 787, 220, 54, 20)
        Me.TxtTotal_10 = Place(New TextBox, Me, "TxtTotal_10", "", 845, 220, 54, 20)
        Me.TxtTotal_11 = Place(New TextBox, Me, "TxtTotal_11", "", 903, 220, 54, 20)
        Me.TxtTotal_12 = Place(New TextBox, Me, "TxtTotal_12", "", 961, 220, 54, 20)
        Me.TxtTotal_13 = Place(New TextBox, Me, "TxtTotal_13", "", 1019, 220, 54, 20)
        Me.TxtTotal_14 = Place(New TextBox, Me, "TxtTotal_14", "", 1077, 220, 54, 20)
        Me.TxtTotal_15 = Place(New TextBox, Me, "TxtTotal_15", "", 1135, 220, 54, 20)
        Me.Label8 = Place(New Label, Me, "Label8", "Rebate", 12, 253, 60, 20)
        Me.TxtRebate_0 = Place(New TextBox, Me, "TxtRebate_0", "", 265, 250, 54, 20)
        Me.TxtRebate_1 = Place(New TextBox, Me, "TxtRebate_1", "", 323, 250, 54, 20)
        Me.TxtRebate_2 = Place(New TextBox, Me, "TxtRebate_2", "", 381, 250, 54, 20)
        Me.TxtRebate_3 = Place(New TextBox, Me, "TxtRebate_3", "", 439, 250, 54, 20)
        Me.TxtRebate_4 = Place(New TextBox, Me, "TxtRebate_4", "", 497, 250, 54, 20)
        Me.TxtRebate_5 = Place(New TextBox, Me, "TxtRebate_5", "", 555, 250, 54, 20)
        Me.TxtRebate_6 = Place(New TextBox, Me, "TxtRebate_6", "", 613, 250, 54, 20)
        Me.TxtRebate_7 = Place(New TextBox, Me, "TxtRebate_7", "", 671, 250, 54, 20)
        Me.TxtRebate_8 = Place(New TextBox, Me, "TxtRebate_8", "", 729, 250, 54, 20)
        Me.TxtRebate_9 = Place(New TextBox, Me, "TxtRebate_9", "", 787, 250, 54, 20)
        Me.TxtRebate_10 = Place(New TextBox, Me, "TxtRebate_10", "", 845, 250, 54, 20)
        Me.TxtRebate_11 = Place(New TextBox, Me, "TxtRebate_11", "", 903, 250, 54, 20)
        Me.TxtRebate_12 = Place(New TextBox, Me, "TxtRebate_12", "", 961, 250, 54, 20)
        Me.TxtRebate_13 = Place(New TextBox, Me, "TxtRebate_13", "", 1019, 250, 54, 20)
        Me.TxtRebate_14 = Place(New TextBox, Me, "TxtRebate_14", "", 1077, 250, 54, 20)
        Me.TxtRebate_15 = Place(New TextBox, Me, "TxtRebate_15", "", 1135, 250, 54, 20)
        Me.btn_ExprtExcell = Place(New Button, Me, "btn_ExprtExcell", "Export to Excel", 950, 290, 120, 28)
        Me.cmdClose = Place(New Button, Me, "cmdClose", "Close", 1080, 290, 110, 28)
        Me.SaveFileDialog1 = New SaveFileDialog
        Me.ClientSize = New System.Drawing.Size(1205, 335)
        Me.StartPosition = FormStartPosition.CenterScreen
        Me.Text = "Tax Rebate Report"
        Me.ResumeLayout(False)
    End Sub

    ''' <summary>
    ''' Names the control, sets its text, place and size, adds it to its parent and hands it back.
    ''' </summary>
    Private Function Place(Of T As Control)(ByVal pControl As T, ByVal pParent As Control, ByVal pName As String, ByVal pText As String, ByVal pX As Integer, ByVal pY As Integer, ByVal pWidth As Integer, ByVal pHeight As Integer) As T
        pControl.Name = pName
        pControl.Text = pText
        pControl.SetBounds(pX, pY, pWidth, pHeight)
        pParent.Controls.Add(pControl)
        Return pControl
    End Function
End Class
