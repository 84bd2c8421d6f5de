' The forms share My.Settings and the DrawStar1 module, so their tests run one at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public Class FormTests
    Implements IDisposable

    ''' <summary>
    ''' Runs after each test and closes every open drawing window, so a later test's Single() sees
    ''' only its own window. ToList takes a snapshot first, because closing a form changes
    ''' Application.OpenForms during the loop.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        For Each frm In Application.OpenForms.OfType(Of frmBase)().ToList()
            frm.Close()
        Next
    End Sub

    Private ReadOnly Property StartScreen As StarUp_frm
        Get
            ' Uses the My.Forms default instance, which returns the same form on each access, so
            ' the tests check the instance the drawing window shows again.
            Return Global.DrawStar.My.MyProject.Forms.StarUp_frm
        End Get
    End Property

    Private Function OpenBase() As frmBase
        Dim frm As New frmBase
        frm.Show()
        Return frm
    End Function

    ''' <summary>
    ''' Overrides the drawing step so a test can record that Button1 reached it without drawing
    ''' anything.
    ''' </summary>
    Private Class DrawingWindow
        Inherits frmBase
        Public Started As Boolean
        Public Overrides Sub Go開始繪製()
            Started = True
        End Sub
    End Class

    <Fact>
    Public Sub StartButtonOpensDrawingWindowAndHidesStartScreen()
        StartScreen.Show()
        StartScreen.Button1.PerformClick()
        ' Single fails if the click opened no drawing window or more than one.
        Dim frm = Application.OpenForms.OfType(Of frmBase)().Single()
        Assert.True(frm.Visible)
        Assert.False(StartScreen.Visible)
    End Sub

    <Fact>
    Public Sub LoadTakesTitlePictureTitleAndSavedVersion()
        ' Puts a saved version in settings and blanks the ProgID, so the asserts show that loading
        ' restores the box text and maps it to suffix 12.
        Global.DrawStar.My.MySettings.Default.CorelVer = "CorelDraw 12"
        DrawStar1.CorelVer = ""
        Dim frm = OpenBase()
        Assert.Same(StartScreen.TitlePicture.Image, frm.TitlePictureBox.Image)
        Assert.Equal(DrawStar1.SoftTitle, frm.Text)
        Assert.Equal("CorelDraw 12", frm.Comb_CorelVer.Text)
        Assert.Equal("CorelDRAW.Application.12", DrawStar1.CorelVer)
    End Sub

    <Fact>
    Public Sub VersionBoxSetsProgID()
        Dim frm = OpenBase()
        Dim box = frm.Comb_CorelVer
        For i = 0 To 2
            box.SelectedIndex = i
            ' Each index maps to a suffix of 12 plus the index. For example, index 1 gives
            ' "CorelDRAW.Application.13".
            Assert.Equal("CorelDRAW.Application." & (12 + i), DrawStar1.CorelVer)
        Next
        ' Typed text is matched when the box loses focus; text that matches no entry keeps the last ProgID.
        box.Text = "CorelDraw X3"
        ' Blanking the ProgID shows that the focus change itself maps "CorelDraw X3" to suffix 13.
        DrawStar1.CorelVer = ""
        LoseFocus(frm)
        Assert.Equal("CorelDRAW.Application.13", DrawStar1.CorelVer)
        box.Text = "CorelDraw 9"
        LoseFocus(frm)
        Assert.Equal("CorelDRAW.Application.13", DrawStar1.CorelVer)
    End Sub

    ''' <summary>
    ''' Focus only works on a shown form, which OpenBase gives. Moving focus in and then out makes
    ''' the box lose focus.
    ''' </summary>
    Private Sub LoseFocus(ByVal frm As frmBase)
        frm.Comb_CorelVer.Focus()
        frm.Button1.Focus()
    End Sub

    <Fact>
    Public Sub DepthBoxIsEditableOnlyWithA4A()
        Dim frm = OpenBase()
        Assert.False(frm.Tex_PaperDepthA.Enabled)
        frm.RadioButtonA4A.Checked = True
        Assert.True(frm.Tex_PaperDepthA.Enabled)
        frm.RadioButtonA2A.Checked = True
        Assert.False(frm.Tex_PaperDepthA.Enabled)
    End Sub

    <Fact>
    Public Sub BackAndCloseShowStartScreenAndSaveVersion()
        ' Runs once through Button2 and once through closing the window. Both paths must show the
        ' start screen again and save the box text.
        For Each back In {True, False}
            StartScreen.Hide()
            Dim frm = OpenBase()
            frm.Comb_CorelVer.Text = If(back, "CorelDraw X3", "CorelDraw 12")
            If back Then frm.Button2.PerformClick() Else frm.Close()
            Assert.True(StartScreen.Visible)
            Assert.Equal(frm.Comb_CorelVer.Text, Global.DrawStar.My.MySettings.Default.CorelVer)
        Next
    End Sub

    <Fact>
    Public Sub StartDrawingCallsTheOverride()
        Dim frm As New DrawingWindow
        frm.Show()
        frm.Button1.PerformClick()
        Assert.True(frm.Started)
    End Sub

    <Fact>
    Public Sub LanguageIDSetsUICultureOfNewWindow()
        ' Keeps the thread's UI culture and restores it in Finally, because building a window can
        ' change it for later tests on this thread. Constructing the window is enough to apply
        ' LanguageID.
        Dim before = Thread.CurrentThread.CurrentUICulture
        Try
            Thread.CurrentThread.CurrentUICulture = New CultureInfo("fr-FR")
            DrawStar1.LanguageID = ""
            Dim frm As New frmBase
            Assert.Equal("fr-FR", Thread.CurrentThread.CurrentUICulture.Name)
            frm.Dispose()
            DrawStar1.LanguageID = "zh-TW"
            frm = New frmBase
            Assert.Equal("zh-TW", Thread.CurrentThread.CurrentUICulture.Name)
            frm.Dispose()
        Finally
            DrawStar1.LanguageID = ""
            Thread.CurrentThread.CurrentUICulture = before
        End Try
    End Sub
End Class
