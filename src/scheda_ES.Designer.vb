Partial Class scheda_ES
    Inherits System.Windows.Forms.Form

    Friend WithEvents TableLayoutPanel3 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents TableLayoutPanel4 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label84 As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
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
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents BTTchiudi As System.Windows.Forms.Button
    Friend WithEvents BTTstampa As System.Windows.Forms.Button
    Friend WithEvents BTTsalva As System.Windows.Forms.Button
    Friend WithEvents TXBid_unità As System.Windows.Forms.TextBox
    Friend WithEvents TXBid_infra_d As System.Windows.Forms.TextBox
    Friend WithEvents TXBid_infra_b As System.Windows.Forms.TextBox
    Friend WithEvents TXBid_infra_c As System.Windows.Forms.TextBox
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents TXBsezione As System.Windows.Forms.TextBox
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents TXBid_aggreg As System.Windows.Forms.TextBox
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents Label48 As System.Windows.Forms.Label
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents Label77 As System.Windows.Forms.Label
    Friend WithEvents TXBore_g As System.Windows.Forms.TextBox
    Friend WithEvents TXBpersone As System.Windows.Forms.TextBox
    Friend WithEvents Label71 As System.Windows.Forms.Label


    Friend WithEvents RBTmorf_2 As System.Windows.Forms.RadioButton
    Friend WithEvents RBTmorf_3 As System.Windows.Forms.RadioButton
    Friend WithEvents RBTmorf_1 As System.Windows.Forms.RadioButton
    Friend WithEvents LBLmorf As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents CKBubi_2 As System.Windows.Forms.CheckBox

End Class
