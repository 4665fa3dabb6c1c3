' Declares the form's controls and a set of public state fields, with the layout and behavior kept
' in other parts of the same partial class. The DesignerGenerated attribute marks the class as
' belonging to the Windows Forms designer. Each control is declared Friend WithEvents, so any
' method in the class with a Handles clause binds to it automatically. Labels, radio buttons,
' check boxes, text boxes, panels, table layouts, a picture box and a print button sit beside
' PowerPacks line shapes. The shapes are drawn through ShapeContainer2. The public String and
' Integer fields carry values that other code in the assembly can read or set directly.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class scheda_AS
    Inherits System.Windows.Forms.Form

    'Richiesto da Progettazione Windows Form
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Being WithEvents, assigning a new control to one of these fields moves every Handles-bound
    ''' handler to the new instance. Friend access lets any code in the assembly reach the controls.
    ''' </summary>
    Friend WithEvents Label101 As System.Windows.Forms.Label
    Friend WithEvents Label102 As System.Windows.Forms.Label
    Friend WithEvents Label103 As System.Windows.Forms.Label
    Friend WithEvents Label104 As System.Windows.Forms.Label
    ''' <summary>
    ''' RadioButtons clear one another only when they share a parent container. The panel that holds
    ''' each pair therefore decides which choices are mutually exclusive.
    ''' </summary>
    Friend WithEvents RBTrinfor_1_no As System.Windows.Forms.RadioButton
    Friend WithEvents RBTrinfor_1_sì As System.Windows.Forms.RadioButton
    Friend WithEvents RBTrinfor_2_no As System.Windows.Forms.RadioButton
    Friend WithEvents RBTrinfor_2_sì As System.Windows.Forms.RadioButton
    ''' <summary>
    ''' A PowerPacks LineShape is not a Control. It is drawn only when a ShapeContainer is its
    ''' parent.
    ''' </summary>
    Friend WithEvents LineShape3 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape6 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents BTTstampa As System.Windows.Forms.Button
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Panel7 As System.Windows.Forms.Panel
    Friend WithEvents Panel22 As System.Windows.Forms.Panel
    Friend WithEvents Panel21 As System.Windows.Forms.Panel
    Friend WithEvents Panel20 As System.Windows.Forms.Panel
    Friend WithEvents Panel19 As System.Windows.Forms.Panel
    Friend WithEvents Panel18 As System.Windows.Forms.Panel
    Friend WithEvents Panel17 As System.Windows.Forms.Panel
    Friend WithEvents Panel16 As System.Windows.Forms.Panel
    Friend WithEvents Panel15 As System.Windows.Forms.Panel
    Friend WithEvents Panel14 As System.Windows.Forms.Panel
    Friend WithEvents Panel13 As System.Windows.Forms.Panel
    Friend WithEvents Panel12 As System.Windows.Forms.Panel
    Friend WithEvents Panel11 As System.Windows.Forms.Panel
    Friend WithEvents Panel10 As System.Windows.Forms.Panel
    Friend WithEvents Panel9 As System.Windows.Forms.Panel
    Friend WithEvents Panel8 As System.Windows.Forms.Panel
    ''' <summary>
    ''' This container hosts the LineShapes and paints them over the form's surface.
    ''' </summary>
    Friend WithEvents ShapeContainer2 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents LineShape12 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents TXBid_aggreg_2 As System.Windows.Forms.TextBox
    Friend WithEvents TXBn_interf As System.Windows.Forms.TextBox
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    ''' <summary>
    ''' These four options exclude one another only if they are all placed in the same container.
    ''' </summary>
    Friend WithEvents RBTr_4 As System.Windows.Forms.RadioButton
    Friend WithEvents RBTr_1 As System.Windows.Forms.RadioButton
    Friend WithEvents RBTr_2 As System.Windows.Forms.RadioButton
    Friend WithEvents RBTr_3 As System.Windows.Forms.RadioButton
    Friend WithEvents Label113 As System.Windows.Forms.Label
    ''' <summary>
    ''' Unlike the radio buttons, check boxes are independent, so any combination, including none,
    ''' can be checked at once.
    ''' </summary>
    Friend WithEvents CKBlocal_2 As System.Windows.Forms.CheckBox
    Friend WithEvents CKBlocal_3 As System.Windows.Forms.CheckBox
    Friend WithEvents CKBlocal_1 As System.Windows.Forms.CheckBox
    Friend WithEvents Label105 As System.Windows.Forms.Label
    Friend WithEvents Label106 As System.Windows.Forms.Label
    Friend WithEvents Label107 As System.Windows.Forms.Label
    Friend WithEvents Label108 As System.Windows.Forms.Label
    Friend WithEvents Label109 As System.Windows.Forms.Label
    Friend WithEvents Label110 As System.Windows.Forms.Label
    Friend WithEvents LineShape14 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape13 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents CKBinst_5 As System.Windows.Forms.CheckBox
    Friend WithEvents Label111 As System.Windows.Forms.Label
    Friend WithEvents Label112 As System.Windows.Forms.Label
    Friend WithEvents Label114 As System.Windows.Forms.Label
    Friend WithEvents Panel23 As System.Windows.Forms.Panel
    Friend WithEvents RBTalluvio_sì As System.Windows.Forms.RadioButton
    Friend WithEvents RBTalluvio_no As System.Windows.Forms.RadioButton
    Friend WithEvents TXBid_as As System.Windows.Forms.TextBox
    ''' <summary>
    ''' A TableLayoutPanel places its children in grid cells. A control's row and column, not its
    ''' Location, fix where it appears.
    ''' </summary>
    Friend WithEvents TableLayoutPanel3 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Label84 As System.Windows.Forms.Label
    Friend WithEvents TableLayoutPanel4 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Label83 As System.Windows.Forms.Label
    Friend WithEvents TXBid_as_m As System.Windows.Forms.TextBox
    Friend WithEvents TXBcheck As System.Windows.Forms.TextBox

    ''' <summary>
    ''' These fields have no initializer, so the strings start as Nothing until code assigns them.
    ''' Because they are public, any form or module holding this instance can change them.
    ''' </summary>
    Public sfilestr As String
    Public sSQL1 As String
    ''' <summary>
    ''' Integer fields start at 0. If 0 is also a meaningful value, it cannot be told apart from a
    ''' field that was never set.
    ''' </summary>
    Public volte As Integer
    Public rifusioni As Integer
    Public reg_1 As Integer
    Public reg_2 As Integer
    Public reg_3 As Integer
    Public reg_4 As Integer
    Public reg_5 As Integer
    Public vuln_1 As Integer
    Public vuln_2 As Integer
    Public vuln_3 As Integer
    Public vuln_4 As Integer
    Public vuln_5 As Integer
    Public vuln_6 As Integer
    Public rinf_1 As Integer
    Public rinf_2 As Integer
    Public morfologia As Integer
    Public zona As Integer
    Public pai As Integer
    Public alluvio As Integer

End Class
