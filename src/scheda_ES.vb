' Declares the child controls and public fields of a Windows Forms window marked as
' designer-generated, with no logic of its own. The controls are Friend WithEvents fields, so
' handlers can attach to them through Handles clauses and any code in the same assembly can reach
' them directly. Panels act as containers for groups of radio buttons, check boxes and text boxes,
' and a PowerPacks shape container hosts the line shapes. The public integer and string fields
' have no initializers, so they begin at zero and Nothing until some code assigns them.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class scheda_ES
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WinForms treats radio buttons that share the same parent container as mutually exclusive, so
    ''' the panel a button is placed in decides which other buttons are cleared when it is checked;
    ''' moving a button to another panel changes that grouping.
    ''' </summary>
    Friend WithEvents Panel11 As System.Windows.Forms.Panel
    Friend WithEvents Panel12 As System.Windows.Forms.Panel
    Friend WithEvents RBTposizio_3 As System.Windows.Forms.RadioButton
    Friend WithEvents RBTposizio_1 As System.Windows.Forms.RadioButton
    Friend WithEvents RBTposizio_2 As System.Windows.Forms.RadioButton
    Friend WithEvents Panel13 As System.Windows.Forms.Panel
    ''' <summary>
    ''' Identifiers such as this one contain the accented letter ì, which Visual Basic accepts, so
    ''' any code that refers to these controls must spell the name with the same character.
    ''' </summary>
    Friend WithEvents RBTisolato_sì As System.Windows.Forms.RadioButton
    Friend WithEvents RBTisolato_no As System.Windows.Forms.RadioButton
    Friend WithEvents Label119 As System.Windows.Forms.Label
    Friend WithEvents Label120 As System.Windows.Forms.Label
    Friend WithEvents Label121 As System.Windows.Forms.Label
    Friend WithEvents LBLpos As System.Windows.Forms.Label
    ''' <summary>
    ''' PowerPacks shapes such as the LineShape fields below are drawn only when a ShapeContainer
    ''' hosts them, so deleting this container also stops every line in it from appearing.
    ''' </summary>
    Friend WithEvents ShapeContainer3 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents LineShape23 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents Panel14 As System.Windows.Forms.Panel
    Friend WithEvents RBTfronte_sì As System.Windows.Forms.RadioButton
    Friend WithEvents RBTfronte_no As System.Windows.Forms.RadioButton
    Friend WithEvents LBLfro As System.Windows.Forms.Label
    Friend WithEvents Label124 As System.Windows.Forms.Label
    Friend WithEvents LineShape24 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents Panel15 As System.Windows.Forms.Panel
    Friend WithEvents RBTspecialis_4 As System.Windows.Forms.RadioButton
    Friend WithEvents RBTspecialis_1 As System.Windows.Forms.RadioButton
    Friend WithEvents RBTspecialis_2 As System.Windows.Forms.RadioButton
    Friend WithEvents RBTspecialis_3 As System.Windows.Forms.RadioButton
    Friend WithEvents Panel16 As System.Windows.Forms.Panel
    Friend WithEvents RBTspec_sì As System.Windows.Forms.RadioButton
    Friend WithEvents RBTspec_no As System.Windows.Forms.RadioButton
    Friend WithEvents Label125 As System.Windows.Forms.Label
    Friend WithEvents Label126 As System.Windows.Forms.Label
    Friend WithEvents LBLspec As System.Windows.Forms.Label
    Friend WithEvents LineShape25 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents Label128 As System.Windows.Forms.Label
    Friend WithEvents Panel23 As System.Windows.Forms.Panel
    Friend WithEvents RBTvolume_sì As System.Windows.Forms.RadioButton
    Friend WithEvents RBTvolume_no As System.Windows.Forms.RadioButton
    Friend WithEvents Panel17 As System.Windows.Forms.Panel
    Friend WithEvents RBTpiani_in_1 As System.Windows.Forms.RadioButton
    Friend WithEvents RBTpiani_in_4 As System.Windows.Forms.RadioButton
    Friend WithEvents RBTpiani_in_2 As System.Windows.Forms.RadioButton
    Friend WithEvents RBTpiani_in_3 As System.Windows.Forms.RadioButton
    Friend WithEvents Panel18 As System.Windows.Forms.Panel
    Friend WithEvents RBTalt_piano_1 As System.Windows.Forms.RadioButton
    Friend WithEvents RBTalt_piano_3 As System.Windows.Forms.RadioButton
    Friend WithEvents RBTalt_piano_2 As System.Windows.Forms.RadioButton
    Friend WithEvents RBTalt_piano_4 As System.Windows.Forms.RadioButton
    Friend WithEvents LBLint As System.Windows.Forms.Label
    Friend WithEvents Label130 As System.Windows.Forms.Label
    Friend WithEvents Label131 As System.Windows.Forms.Label
    ''' <summary>
    ''' A TextBox always holds its content as a string, so any numeric use has to convert the text
    ''' and decide what to do when it is empty or not a number.
    ''' </summary>
    Friend WithEvents TXBaltezza_tot As System.Windows.Forms.TextBox
    Friend WithEvents Label132 As System.Windows.Forms.Label
    Friend WithEvents LBLalt As System.Windows.Forms.Label
    Friend WithEvents Label134 As System.Windows.Forms.Label
    Friend WithEvents Label135 As System.Windows.Forms.Label
    Friend WithEvents Label136 As System.Windows.Forms.Label
    Friend WithEvents TXBn_piani As System.Windows.Forms.TextBox
    Friend WithEvents Label137 As System.Windows.Forms.Label
    Friend WithEvents Label83 As System.Windows.Forms.Label
    Friend WithEvents TXBid_es_m As System.Windows.Forms.TextBox
    Friend WithEvents TXBden As System.Windows.Forms.TextBox
    Friend WithEvents Label164 As System.Windows.Forms.Label
    Friend WithEvents Label165 As System.Windows.Forms.Label
    Friend WithEvents Panel29 As System.Windows.Forms.Panel
    Friend WithEvents TXBfun_3 As System.Windows.Forms.TextBox
    Friend WithEvents TXBfun_2 As System.Windows.Forms.TextBox
    Friend WithEvents RBTfun_3 As System.Windows.Forms.RadioButton
    Friend WithEvents TXBfun_1 As System.Windows.Forms.TextBox
    Friend WithEvents RBTfun_2 As System.Windows.Forms.RadioButton
    Friend WithEvents RBTfun_1 As System.Windows.Forms.RadioButton
    Friend WithEvents RBTfun_4 As System.Windows.Forms.RadioButton
    ''' <summary>
    ''' A CheckBox does not join the radio-button grouping in its panel, so checking it never clears
    ''' the radio buttons beside it, and it can be on together with any of them.
    ''' </summary>
    Friend WithEvents CKBeme_6 As System.Windows.Forms.CheckBox
    Friend WithEvents Label166 As System.Windows.Forms.Label
    Friend WithEvents TXBcheck As System.Windows.Forms.TextBox
    Friend WithEvents LBLuso_a As System.Windows.Forms.Label
    Friend WithEvents LBLuso_o As System.Windows.Forms.Label
    ''' <summary>
    ''' The Text of a ComboBox may not match any entry in its list unless its DropDownStyle is set
    ''' to DropDownList, so readers of this value cannot assume it came from the list.
    ''' </summary>
    Friend WithEvents CMBlocalità As System.Windows.Forms.ComboBox

    ''' <summary>
    ''' Both strings start as Nothing; the &amp; operator treats Nothing as an empty string, but
    ''' calling a String method on them before they are assigned throws a NullReferenceException.
    ''' </summary>
    Public sfilestr As String
    Public sSQL1 As String
    ''' <summary>
    ''' These integers default to 0 and any code can write them without a range check, so a stored 0
    ''' looks the same as a field that was never set.
    ''' </summary>
    Public tipo_mur As Integer
    Public fronte As Integer
    Public spec As Integer
    Public specialis As Integer
    Public n_interr As Integer
    Public alt_piano As Integer
    Public volume As Integer
    Public strutt_ver As Integer
    Public cordoli As Integer
    Public pilastri As Integer
    Public pilotis As Integer
    Public soprael As Integer
    Public danno As Integer
    Public stato_man As Integer
    Public morfologia As Integer
    Public zona As Integer
    Public pai As Integer
    Public alluvio As Integer
    Public interventi As Integer
    Public verifica As Integer
End Class
