<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormMain
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents ComboBoxRFLatitude As System.Windows.Forms.ComboBox
    Friend WithEvents RadioButtonRFOther As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonRFMinutes As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonRFDegrees As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonRFMiles As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonRFKm As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButtonMeasuredIn As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonMeasureCm As System.Windows.Forms.RadioButton
    Friend WithEvents ComboBoxRFOther As System.Windows.Forms.ComboBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents LabelRFScale As System.Windows.Forms.Label
    Friend WithEvents CheckBoxRoundRF As System.Windows.Forms.CheckBox
    Friend WithEvents ButtonCloseRF As System.Windows.Forms.Button
    Friend WithEvents ButtonHelp As System.Windows.Forms.Button
    Friend WithEvents ButtonCopyShortRF As System.Windows.Forms.Button
    Friend WithEvents ButtonCopyFullRF As System.Windows.Forms.Button
    Friend WithEvents TextBoxRFUnits As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxRFMapMeasurement As System.Windows.Forms.TextBox
    Friend WithEvents ButtonLSClose As System.Windows.Forms.Button
    Friend WithEvents ButtonhelpLS As System.Windows.Forms.Button
    Friend WithEvents ButtonCopyLS As System.Windows.Forms.Button
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButtonLSIn As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonLSCm As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents ComboBoxLSOther As System.Windows.Forms.ComboBox
    Friend WithEvents RadioButtonLSOther As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonLSMiles As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonLSKm As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents TextBoxLSRFscale As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents LabelLS As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents GroupBox8 As System.Windows.Forms.GroupBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDownLSRound As System.Windows.Forms.NumericUpDown
    Friend WithEvents ButtonAbout As System.Windows.Forms.Button
    Friend WithEvents ButtonAboutRF As System.Windows.Forms.Button
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents HelpProvider1 As System.Windows.Forms.HelpProvider

End Class
