Partial Class Translation
    Inherits System.Windows.Forms.Form

    Public WithEvents _LabelPS_24 As System.Windows.Forms.Label
    Public WithEvents _LabelPS_25 As System.Windows.Forms.Label
    Public WithEvents _LabelPS_26 As System.Windows.Forms.Label
    Public WithEvents _LabelPS_27 As System.Windows.Forms.Label
    Public WithEvents _LabelPS_28 As System.Windows.Forms.Label
    Public WithEvents _LabelPS_29 As System.Windows.Forms.Label
    Public WithEvents _LabelPS_30 As System.Windows.Forms.Label
    Public WithEvents _LabelPS_31 As System.Windows.Forms.Label
    Public WithEvents _LabelPS_32 As System.Windows.Forms.Label
    Public WithEvents _LabelPS_33 As System.Windows.Forms.Label
    Public WithEvents LabelPopup As System.Windows.Forms.Label
    Friend WithEvents Cancel As System.Windows.Forms.Button
    Friend WithEvents Save As System.Windows.Forms.Button
    Friend WithEvents GroupList As System.Windows.Forms.ComboBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents btnConnect As System.Windows.Forms.Button
    Friend WithEvents SqlSel As System.Windows.Forms.RadioButton
    Friend WithEvents AccessSel As System.Windows.Forms.RadioButton
    Friend WithEvents TextBox6 As System.Windows.Forms.TextBox
End Class
