<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MainForm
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

    Friend WithEvents PalletePicture As System.Windows.Forms.PictureBox
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents TextColor_b As System.Windows.Forms.TextBox
    Friend WithEvents TextColor_r As System.Windows.Forms.TextBox
    Friend WithEvents TextBrightness As System.Windows.Forms.TextBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents TextValue As System.Windows.Forms.TextBox
    Friend WithEvents TextSaturation As System.Windows.Forms.TextBox
    Friend WithEvents TextHue As System.Windows.Forms.TextBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents TextBlack As System.Windows.Forms.TextBox
    Friend WithEvents TextYellow As System.Windows.Forms.TextBox
    Friend WithEvents TextMagenta As System.Windows.Forms.TextBox
    Friend WithEvents TextCyan As System.Windows.Forms.TextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents TextBlueHex As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TextGreenHex As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents TextRed As System.Windows.Forms.TextBox
    Friend WithEvents TextRedHex As System.Windows.Forms.TextBox
    Friend WithEvents TextGreen As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents TextBlue As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents PickedColor As System.Windows.Forms.PictureBox
    Friend WithEvents ExitButton As System.Windows.Forms.Button
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents RedrawButton As System.Windows.Forms.Button
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents BrightPicture As System.Windows.Forms.PictureBox
    Friend WithEvents BrightText As System.Windows.Forms.TextBox
    Friend WithEvents BrightBar As System.Windows.Forms.TrackBar
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents BluePicture As System.Windows.Forms.PictureBox
    Friend WithEvents GreenPicture As System.Windows.Forms.PictureBox
    Friend WithEvents RedPicture As System.Windows.Forms.PictureBox
    Friend WithEvents BlueText As System.Windows.Forms.TextBox
    Friend WithEvents GreenText As System.Windows.Forms.TextBox
    Friend WithEvents RedText As System.Windows.Forms.TextBox
    Friend WithEvents RedBar As System.Windows.Forms.TrackBar
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents BlueBar As System.Windows.Forms.TrackBar
    Friend WithEvents GreenBar As System.Windows.Forms.TrackBar
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents RedAdjBar As System.Windows.Forms.TrackBar
    Friend WithEvents GreenAdjBar As System.Windows.Forms.TrackBar
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents BlueAdjBar As System.Windows.Forms.TrackBar
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Timer2 As System.Windows.Forms.Timer
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents PanelRGB12 As System.Windows.Forms.Panel
    Friend WithEvents Label53 As System.Windows.Forms.Label
    Friend WithEvents Label54 As System.Windows.Forms.Label
    Friend WithEvents Label55 As System.Windows.Forms.Label
    Friend WithEvents TextBox12B As System.Windows.Forms.TextBox
    Friend WithEvents TextBox12G As System.Windows.Forms.TextBox
    Friend WithEvents TextBox12R As System.Windows.Forms.TextBox
    Friend WithEvents PanelRGB11 As System.Windows.Forms.Panel
    Friend WithEvents Label50 As System.Windows.Forms.Label
    Friend WithEvents Label51 As System.Windows.Forms.Label
    Friend WithEvents Label52 As System.Windows.Forms.Label
    Friend WithEvents TextBox11B As System.Windows.Forms.TextBox
    Friend WithEvents TextBox11G As System.Windows.Forms.TextBox
    Friend WithEvents TextBox11R As System.Windows.Forms.TextBox
    Friend WithEvents PanelRGB10 As System.Windows.Forms.Panel
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents Label48 As System.Windows.Forms.Label
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents TextBox10B As System.Windows.Forms.TextBox
    Friend WithEvents TextBox10G As System.Windows.Forms.TextBox
    Friend WithEvents TextBox10R As System.Windows.Forms.TextBox
    Friend WithEvents PanelRGB9 As System.Windows.Forms.Panel
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents TextBox9B As System.Windows.Forms.TextBox
    Friend WithEvents TextBox9G As System.Windows.Forms.TextBox
    Friend WithEvents TextBox9R As System.Windows.Forms.TextBox
    Friend WithEvents PanelRGB8 As System.Windows.Forms.Panel
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents TextBox8B As System.Windows.Forms.TextBox
    Friend WithEvents TextBox8G As System.Windows.Forms.TextBox
    Friend WithEvents TextBox8R As System.Windows.Forms.TextBox
    Friend WithEvents PanelRGB7 As System.Windows.Forms.Panel
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents TextBox7B As System.Windows.Forms.TextBox
    Friend WithEvents TextBox7G As System.Windows.Forms.TextBox
    Friend WithEvents TextBox7R As System.Windows.Forms.TextBox
    Friend WithEvents PanelRGB6 As System.Windows.Forms.Panel
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents TextBox6B As System.Windows.Forms.TextBox
    Friend WithEvents TextBox6G As System.Windows.Forms.TextBox
    Friend WithEvents TextBox6R As System.Windows.Forms.TextBox
    Friend WithEvents PanelRGB4 As System.Windows.Forms.Panel
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents TextBox4B As System.Windows.Forms.TextBox
    Friend WithEvents TextBox4G As System.Windows.Forms.TextBox
    Friend WithEvents TextBox4R As System.Windows.Forms.TextBox
    Friend WithEvents PanelRGB3 As System.Windows.Forms.Panel
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents TextBox3B As System.Windows.Forms.TextBox
    Friend WithEvents TextBox3G As System.Windows.Forms.TextBox
    Friend WithEvents TextBox3R As System.Windows.Forms.TextBox
    Friend WithEvents PanelRGB2 As System.Windows.Forms.Panel
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents TextBox2B As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2G As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2R As System.Windows.Forms.TextBox
    Friend WithEvents PanelRGB1 As System.Windows.Forms.Panel
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label56 As System.Windows.Forms.Label
    Friend WithEvents TextBox1B As System.Windows.Forms.TextBox
    Friend WithEvents TextBox1G As System.Windows.Forms.TextBox
    Friend WithEvents TextBox1R As System.Windows.Forms.TextBox
    Friend WithEvents PanelRGB5 As System.Windows.Forms.Panel
    Friend WithEvents Label57 As System.Windows.Forms.Label
    Friend WithEvents Label58 As System.Windows.Forms.Label
    Friend WithEvents Label59 As System.Windows.Forms.Label
    Friend WithEvents TextBox5B As System.Windows.Forms.TextBox
    Friend WithEvents TextBox5G As System.Windows.Forms.TextBox
    Friend WithEvents TextBox5R As System.Windows.Forms.TextBox
    Friend WithEvents PictureBox12 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox11 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox10 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox9 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox8 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox7 As System.Windows.Forms.PictureBox
    Friend WithEvents TextBox11 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox12 As System.Windows.Forms.TextBox
    Friend WithEvents PictureBox6 As System.Windows.Forms.PictureBox
    Friend WithEvents TextBox9 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox10 As System.Windows.Forms.TextBox
    Friend WithEvents PictureBox5 As System.Windows.Forms.PictureBox
    Friend WithEvents TextBox7 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox8 As System.Windows.Forms.TextBox
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox6 As System.Windows.Forms.TextBox
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox

End Class
