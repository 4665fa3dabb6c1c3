' Declares a Windows Forms form whose constructor builds the control tree through
' InitializeComponent and whose Dispose override frees the designer's component container before
' the base form cleans up. The controls are labels, text boxes, combo boxes, radio buttons, check
' boxes, panels, table layouts, a date picker, a picture box and PowerPacks line shapes. It also
' holds public string and integer fields that any code holding a reference to the form can read or
' set.
Imports iTextSharp.text
Imports iTextSharp.text.pdf
Imports System.Data.OleDb

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class scheda_AE
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' InitializeComponent must run first, because it creates every control declared below; any
    ''' code that touches a control before it runs finds Nothing. DebuggerNonUserCode makes the
    ''' debugger step over this routine.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Try/Finally guarantees that MyBase.Dispose still runs when disposing the component
        ' container throws, so the window handle and child controls are always released.
        Try
            ' disposing is False when called from the finalizer, where other managed objects must
            ' not be touched. components stays Nothing if the designer never needed a container,
            ' so the check avoids a null reference.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' The base Form.Dispose disposes the child controls and destroys the window handle, so
            ' it must be reached on every path.
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Richiesto da Progettazione Windows Form
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets event handlers attach to these controls through Handles clauses. Friend
    ''' makes each control reachable from any code in the same assembly.
    ''' </summary>
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents CMBregione As System.Windows.Forms.ComboBox
    Friend WithEvents TXBid_infra_a As System.Windows.Forms.TextBox
    Friend WithEvents TXBistat1 As System.Windows.Forms.TextBox
    Friend WithEvents TXBistat2 As System.Windows.Forms.TextBox
    Friend WithEvents TXBistat3 As System.Windows.Forms.TextBox
    Friend WithEvents CMBprovincia As System.Windows.Forms.ComboBox
    Friend WithEvents CMBcomune As System.Windows.Forms.ComboBox
    Friend WithEvents TXBistat4 As System.Windows.Forms.TextBox
    Friend WithEvents DTPdata As System.Windows.Forms.DateTimePicker
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Label71 As System.Windows.Forms.Label
    Friend WithEvents TXBrett_max As System.Windows.Forms.TextBox
    Friend WithEvents Label72 As System.Windows.Forms.Label
    Friend WithEvents Label74 As System.Windows.Forms.Label
    Friend WithEvents TXBrett_min As System.Windows.Forms.TextBox
    Friend WithEvents Label73 As System.Windows.Forms.Label
    Friend WithEvents Label75 As System.Windows.Forms.Label
    Friend WithEvents Label76 As System.Windows.Forms.Label
    Friend WithEvents TXBsuper As System.Windows.Forms.TextBox
    Friend WithEvents Label78 As System.Windows.Forms.Label
    Friend WithEvents Label79 As System.Windows.Forms.Label
    ''' <summary>
    ''' PowerPacks line shapes are not ordinary controls; they draw only when placed inside a
    ''' ShapeContainer, which is itself a control on the form.
    ''' </summary>
    Friend WithEvents ShapeContainer1 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents LineShape2 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LBLpav_per As System.Windows.Forms.Label
    ''' <summary>
    ''' Radio buttons exclude each other only among siblings of the same parent container, so each
    ''' group stays single-choice only while its buttons share one parent.
    ''' </summary>
    Friend WithEvents RBTpav_1 As System.Windows.Forms.RadioButton
    Friend WithEvents RBTpav_4 As System.Windows.Forms.RadioButton
    Friend WithEvents RBTpav_2 As System.Windows.Forms.RadioButton
    Friend WithEvents RBTpav_3 As System.Windows.Forms.RadioButton
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents LineShape3 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape4 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents LBLmorf As System.Windows.Forms.Label
    Friend WithEvents RBTmorf_1 As System.Windows.Forms.RadioButton
    Friend WithEvents RBTmorf_3 As System.Windows.Forms.RadioButton
    Friend WithEvents RBTmorf_2 As System.Windows.Forms.RadioButton
    Friend WithEvents LineShape5 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents Label88 As System.Windows.Forms.Label
    Friend WithEvents Label86 As System.Windows.Forms.Label
    ''' <summary>
    ''' Check boxes are independent of each other, so any number of them can be checked at once,
    ''' unlike the radio button groups.
    ''' </summary>
    Friend WithEvents CKBubi_1 As System.Windows.Forms.CheckBox
    Friend WithEvents Label89 As System.Windows.Forms.Label
    Friend WithEvents CKBubi_2 As System.Windows.Forms.CheckBox
    Friend WithEvents LineShape7 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents CKBinst_5 As System.Windows.Forms.CheckBox
    Friend WithEvents Label111 As System.Windows.Forms.Label
    Friend WithEvents Label112 As System.Windows.Forms.Label
    Friend WithEvents Label114 As System.Windows.Forms.Label
    Friend WithEvents Panel23 As System.Windows.Forms.Panel
    ''' <summary>
    ''' Visual Basic accepts accented letters in identifiers, so this name compiles as written and
    ''' must be spelled the same way wherever it is referenced.
    ''' </summary>
    Friend WithEvents RBTalluvio_sì As System.Windows.Forms.RadioButton
    Friend WithEvents RBTalluvio_no As System.Windows.Forms.RadioButton
    Friend WithEvents TXBid_ae As System.Windows.Forms.TextBox
    Friend WithEvents TableLayoutPanel3 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Label84 As System.Windows.Forms.Label
    Friend WithEvents TableLayoutPanel4 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Label83 As System.Windows.Forms.Label
    Friend WithEvents TXBid_ae_m As System.Windows.Forms.TextBox
    Friend WithEvents TXBden As System.Windows.Forms.TextBox
    Friend WithEvents Label56 As System.Windows.Forms.Label
    Friend WithEvents Label55 As System.Windows.Forms.Label
    Friend WithEvents RBTtipo_3 As System.Windows.Forms.RadioButton
    Friend WithEvents TXBcheck As System.Windows.Forms.TextBox

    ''' <summary>
    ''' These public strings are not initialized, so they start as Nothing until some code assigns
    ''' them.
    ''' </summary>
    Public spath As String
    Public sfilestr As String
    Public sSQL1 As String
    ''' <summary>
    ''' One declaration gives every listed name the type Integer, and each starts at 0 until
    ''' assigned.
    ''' </summary>
    Public tipo, piano, pavimentazione, infra_acq, infra_ele, infra_fog, morfologia, zona As Integer
    ''' <summary>
    ''' These integers also default to 0, so 0 cannot be told apart from a value that was never set.
    ''' </summary>
    Public falda, acque, pai, alluvio As Integer

End Class
