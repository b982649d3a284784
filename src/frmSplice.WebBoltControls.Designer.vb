Partial Class frmSplice
    Inherits System.Windows.Forms.Form

    Friend WithEvents txtFPRSGaugeInner As System.Windows.Forms.TextBox
    Friend WithEvents txtFPRSGaugeOuter As System.Windows.Forms.TextBox
    Friend WithEvents txtFPRSEndDistance As System.Windows.Forms.TextBox
    Friend WithEvents txtFPLSGaugeOuter As System.Windows.Forms.TextBox
    Friend WithEvents txtFPLSPitch As System.Windows.Forms.TextBox
    Friend WithEvents txtFPLSGaugeInner As System.Windows.Forms.TextBox
    Friend WithEvents txtFPLSEndDistance As System.Windows.Forms.TextBox
    Friend WithEvents txtFPLSEdgeDistance As System.Windows.Forms.TextBox

#Region "Windows Forms Designer generated code "
    Friend WithEvents gbWPBolts As System.Windows.Forms.GroupBox
    Friend WithEvents gbWPLSBolts As System.Windows.Forms.GroupBox
    Friend WithEvents txtWPLSPitch As System.Windows.Forms.TextBox
    Friend WithEvents txtWPLSGaugeOuter As System.Windows.Forms.TextBox
    Friend WithEvents txtWPLSGaugeInner As System.Windows.Forms.TextBox
    Friend WithEvents cmbWPLSBoltDia As System.Windows.Forms.ComboBox
    Friend WithEvents txtWPLSEndDistance As System.Windows.Forms.TextBox
    Friend WithEvents txtWPLSEdgeDistance As System.Windows.Forms.TextBox
    Friend WithEvents nudWPLSNbc As System.Windows.Forms.NumericUpDown
    Friend WithEvents nudWPLSNbr As System.Windows.Forms.NumericUpDown
    Friend WithEvents cmbWPLSBoltDB As System.Windows.Forms.ComboBox
    Friend WithEvents txtWPLSFnt As System.Windows.Forms.TextBox
    Friend WithEvents cmbWPLSShearPlane As System.Windows.Forms.ComboBox
    Friend WithEvents cmbWPLSCounterSunk As System.Windows.Forms.ComboBox
    Friend WithEvents txtWPLSFnv As System.Windows.Forms.TextBox
    Friend WithEvents cmbWPLSBoltGrade As System.Windows.Forms.ComboBox
    Friend WithEvents Label198 As System.Windows.Forms.Label
    Friend WithEvents gbWPRSBolts As System.Windows.Forms.GroupBox
    Friend WithEvents txtWPRSPitch As System.Windows.Forms.TextBox
    Friend WithEvents txtWPRSEdgeDistance As System.Windows.Forms.TextBox
    Friend WithEvents txtWPRSGaugeInner As System.Windows.Forms.TextBox
    Friend WithEvents cmbWPRSBoltDia As System.Windows.Forms.ComboBox
    Friend WithEvents txtWPRSGaugeOuter As System.Windows.Forms.TextBox
    Friend WithEvents cmbWPRSCounterSunk As System.Windows.Forms.ComboBox
    Friend WithEvents txtWPRSEndDistance As System.Windows.Forms.TextBox
    Friend WithEvents cmbWPRSShearPlane As System.Windows.Forms.ComboBox
    Friend WithEvents nudWPRSNbr As System.Windows.Forms.NumericUpDown
    Friend WithEvents nudWPRSNbc As System.Windows.Forms.NumericUpDown
    Friend WithEvents txtWPRSFnt As System.Windows.Forms.TextBox
    Friend WithEvents cmbWPRSBoltDB As System.Windows.Forms.ComboBox
    Friend WithEvents txtWPRSFnv As System.Windows.Forms.TextBox
    Friend WithEvents cmbWPRSBoltGrade As System.Windows.Forms.ComboBox
    Friend WithEvents lblWPBoltFu As System.Windows.Forms.Label
    Friend WithEvents Label204 As System.Windows.Forms.Label
    Friend WithEvents Label205 As System.Windows.Forms.Label
    Friend WithEvents Label220 As System.Windows.Forms.Label
    Friend WithEvents Label223 As System.Windows.Forms.Label
    Friend WithEvents Label224 As System.Windows.Forms.Label
    Friend WithEvents Label225 As System.Windows.Forms.Label
    Friend WithEvents Label226 As System.Windows.Forms.Label
    Friend WithEvents Label227 As System.Windows.Forms.Label
    Friend WithEvents Label228 As System.Windows.Forms.Label
#End Region
End Class
