' Holds the designer declarations of the scheda_AC form. The constructor builds the controls, and
' Dispose releases the designer component container. The Friend WithEvents fields name the
' controls so that event handlers elsewhere in the partial class can attach to them with Handles
' clauses. The controls form groups for location combo boxes, type and pavement radio buttons,
' road check boxes and measurement text boxes. The public fields at the end carry a path, SQL text
' and integer codes that callers can read or set.
Imports System.Data.SqlClient
Imports System.Drawing.Printing
Imports System.Runtime.InteropServices
Imports System.Data.OleDb

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class scheda_AC
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' InitializeComponent must run first, because until it does every WithEvents control field is
    ''' Nothing and touching one would throw.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block makes the base form's Dispose run even if disposing the components
        ' throws.
        Try
            ' disposing is False on the finalizer path, where managed objects must not be touched,
            ' and components stays Nothing when the designer created no container components.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Richiesto da Progettazione Windows Form
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Assigning a new control to a WithEvents field detaches the Handles-bound handlers from the
    ''' old instance and attaches them to the new one.
    ''' </summary>
    Friend WithEvents Panel1 As Panel
    Friend WithEvents Panel2 As Panel
    Friend WithEvents Label12 As Label
    Friend WithEvents LBLtipoinfra As Label
    Friend WithEvents Label8 As Label
    Friend WithEvents Label10 As Label
    Friend WithEvents Label11 As Label
    Friend WithEvents Label1 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents Label14 As Label
    Friend WithEvents Label13 As Label
    Friend WithEvents Label7 As Label
    Friend WithEvents Label6 As Label
    Friend WithEvents Label5 As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents RBTtipo_2 As RadioButton
    Friend WithEvents CMBregione As ComboBox
    Friend WithEvents TXBid_infra As TextBox
    Friend WithEvents TXBistat1 As TextBox
    Friend WithEvents TXBistat2 As TextBox
    Friend WithEvents TXBistat3 As TextBox
    Friend WithEvents CMBprovincia As ComboBox
    Friend WithEvents CMBcomune As ComboBox
    Friend WithEvents RBTtipo_1 As RadioButton
    Friend WithEvents TXBistat4 As TextBox
    Friend WithEvents DTPdata As DateTimePicker
    Friend WithEvents Panel3 As Panel
    Friend WithEvents Label25 As Label
    Friend WithEvents Panel4 As Panel
    Friend WithEvents Label33 As Label
    Friend WithEvents Label34 As Label
    Friend WithEvents Label42 As Label
    Friend WithEvents Label43 As Label
    Friend WithEvents Label49 As Label
    Friend WithEvents Label50 As Label
    Friend WithEvents Label51 As Label
    Friend WithEvents CKBstrade1 As CheckBox
    Friend WithEvents CKBstrade3 As CheckBox
    Friend WithEvents CKBstrade5 As CheckBox
    Friend WithEvents CKBstrade2 As CheckBox
    Friend WithEvents CKBstrade4 As CheckBox
    Friend WithEvents CKBstrade6 As CheckBox
    Friend WithEvents Label71 As Label
    Friend WithEvents TXBlar_max As TextBox
    Friend WithEvents Label72 As Label
    Friend WithEvents Label74 As Label
    Friend WithEvents TXBlar_min As TextBox
    Friend WithEvents Label73 As Label
    Friend WithEvents Label75 As Label
    Friend WithEvents Label76 As Label
    Friend WithEvents TXBlungh As TextBox
    Friend WithEvents Label77 As Label
    Friend WithEvents Label78 As Label
    Friend WithEvents TXBlungh_2 As TextBox
    Friend WithEvents Label79 As Label
    ''' <summary>
    ''' LineShape1 and LineShape2 draw only inside this container.
    ''' </summary>
    Friend WithEvents ShapeContainer1 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents LineShape1 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape2 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LBLpav_per As Label
    Friend WithEvents RBTpav_1 As RadioButton
    Friend WithEvents RBTpav_4 As RadioButton
    Friend WithEvents RBTpav_2 As RadioButton
    Friend WithEvents Label83 As Label
    Friend WithEvents TXBid_ac_m As TextBox
    Friend WithEvents TXBelem_5 As TextBox
    Friend WithEvents Label44 As Label
    Friend WithEvents Label45 As Label
    Friend WithEvents TXBcheck As TextBox

    ''' <summary>
    ''' These public fields have no initializers, so the strings start as Nothing until a caller
    ''' assigns them.
    ''' </summary>
    Public spath As String
    Public sfilestr As String
    Public sSQL1 As String
    ''' <summary>
    ''' The Integer fields start at 0 until assigned, so a reader cannot tell a stored 0 from a
    ''' field that was never set.
    ''' </summary>
    Public tipo As Integer
    Public pavimentazione As Integer
    Public ostacoli As Integer
    Public morfologia As Integer
    Public zona As Integer
    Public falda As Integer
    Public acque As Integer
    Public pai As Integer
    Public alluvio As Integer
End Class
