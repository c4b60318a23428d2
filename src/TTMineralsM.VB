Imports System.Xml.Serialization
Imports System.Math

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class TTMineralsM
    Inherits System.Windows.Forms.Form

    'Requise par le Concepteur Windows Form
    Private components As System.ComponentModel.IContainer

    Friend WithEvents NocxIskBaseBoxM As System.Windows.Forms.NumericUpDown
    Friend WithEvents IsoIskBaseBoxM As System.Windows.Forms.NumericUpDown
    Friend WithEvents MexaIskBaseBoxM As System.Windows.Forms.NumericUpDown
    Friend WithEvents PyerIskBaseBoxM As System.Windows.Forms.NumericUpDown
    Friend WithEvents MStationStandingBox As System.Windows.Forms.NumericUpDown
    Friend WithEvents SaveConfigurationToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ButonCalculIsk As System.Windows.Forms.Button
    Friend WithEvents VolMorphBox As System.Windows.Forms.TextBox
    Friend WithEvents VolMegaBox As System.Windows.Forms.TextBox
    Friend WithEvents VolZydBox As System.Windows.Forms.TextBox
    Friend WithEvents VolNocxBox As System.Windows.Forms.TextBox
    Friend WithEvents VolIsoBox As System.Windows.Forms.TextBox
    Friend WithEvents VolMexaBox As System.Windows.Forms.TextBox
    Friend WithEvents VolPyerBox As System.Windows.Forms.TextBox
    Friend WithEvents VolTritBox As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents VolTotalBox As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents VolTotalBrutBox As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox8 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox7 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox6 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox5 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox9 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox10 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox11 As System.Windows.Forms.PictureBox
    Friend WithEvents gboxOutput As System.Windows.Forms.GroupBox
    Friend WithEvents lblMembers As System.Windows.Forms.Label
    Friend WithEvents lblCorpTake As System.Windows.Forms.Label
    Friend WithEvents BuildOutput As System.Windows.Forms.Button
    Friend WithEvents lblSelOutput As System.Windows.Forms.Label
    Friend WithEvents OutputSel As System.Windows.Forms.ComboBox
    Friend WithEvents ShareBool As System.Windows.Forms.CheckBox
    Friend WithEvents ParticipantsBox As System.Windows.Forms.NumericUpDown
    Friend WithEvents CorpTakeBox As System.Windows.Forms.NumericUpDown
    Friend WithEvents nickBox As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents label4 As System.Windows.Forms.Label
    Friend WithEvents saveButt As System.Windows.Forms.Button
    Friend WithEvents deleteButt As System.Windows.Forms.Button
    Friend WithEvents modifButt As System.Windows.Forms.Button
    Friend WithEvents OK_Button As System.Windows.Forms.Button
    Friend WithEvents prevButt As System.Windows.Forms.Button
    Friend WithEvents nextButt As System.Windows.Forms.Button
    Friend WithEvents Panel1 As System.Windows.Forms.Panel

    Private TabSite() As String
    Private siteEnCours As Integer
    Private articleEnCours As String
    Private FicDtSet As New DataSet

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form remplace la méthode Dispose pour nettoyer la liste des composants.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

End Class
