' A base form for drawing windows: on load it shows the title picture taken from StarUp_frm, sets
' the caption, restores the saved Corel version text and then calls ShowPicture. Button1 calls
' Go開始繪製, and both it and ShowPicture do nothing here unless overridden. Picking or typing a
' version in the combo box maps its text to the string kept in DrawStar1.CorelVer. However the
' form closes, StarUp_frm is shown again and the combo text is saved to settings.
Imports DrawStar.DrawStar1
Imports System.Threading
Imports System.Globalization

Public Class frmBase
    Private Sub frmBase_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        TitlePictureBox.Image = StarUp_frm.TitlePicture.Image
        bInitFlage = False

        Me.Text = SoftTitle
        Comb_CorelVer.Text = My.Settings.CorelVer
        ShowPicture()
    End Sub
    Private Sub frmbase_FormClosing(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        StarUp_frm.Show()
        ' This runs on every close path, including Button2, so the last combo text is always
        ' saved.
        My.Settings.CorelVer = Comb_CorelVer.Text
        My.Settings.Save()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        StarUp_frm.Show()
        Me.Close()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Go開始繪製()


    End Sub
    ''' <summary>
    ''' Empty hooks: this form does nothing for them unless a derived form overrides them.
    ''' </summary>
    Public Overridable Sub Go開始繪製()

    End Sub
    Public Overridable Sub EndGo()

    End Sub

    Public Sub New()
        If LanguageID <> "" Then
            ' The UI culture must be set before InitializeComponent so localized resources load in
            ' that language; an empty LanguageID keeps the thread's culture.
            Thread.CurrentThread.CurrentUICulture = New CultureInfo(LanguageID)
        End If
        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

    End Sub
    Public Overridable Sub ShowPicture()

    End Sub
    Private bInitFlage As Boolean
    Public Property InitFlage() As Boolean
        Get
            Return bInitFlage
        End Get
        Set(ByVal value As Boolean)
            bInitFlage = value
        End Set
    End Property
    Private Sub Comb_CorelVer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Comb_CorelVer.Click
    End Sub

    Private Sub Comb_CorelVer_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Comb_CorelVer.LostFocus
        ' Same mapping as SelectedIndexChanged, so typed text is also applied; for example
        ' "CorelDraw X3" gives "CorelDRAW.Application.13". Text matching no case leaves CorelVer
        ' unchanged.
        Select Case Comb_CorelVer.Text
            Case "CorelDraw 12"
                DrawStar1.CorelVer = "CorelDRAW.Application.12"
            Case "CorelDraw X3"
                DrawStar1.CorelVer = "CorelDRAW.Application.13"
            Case "CorelDraw X4"
                DrawStar1.CorelVer = "CorelDRAW.Application.14"
        End Select
    End Sub

    Private Sub Comb_CorelVer_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Comb_CorelVer.SelectedIndexChanged
        Select Case Comb_CorelVer.Text
            Case "CorelDraw 12"
                DrawStar1.CorelVer = "CorelDRAW.Application.12"
            Case "CorelDraw X3"
                DrawStar1.CorelVer = "CorelDRAW.Application.13"
            Case "CorelDraw X4"
                DrawStar1.CorelVer = "CorelDRAW.Application.14"
        End Select
    End Sub

    Private Sub RadioButtonA4A_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButtonA4A.CheckedChanged
        ' The depth box is enabled only while A4A is checked.
        Tex_PaperDepthA.Enabled = RadioButtonA4A.Checked
    End Sub

    Private Sub RadioButtonA2A_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButtonA2A.CheckedChanged

    End Sub

    Private Sub RadioButtonA3A_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButtonA3A.CheckedChanged

    End Sub
End Class
