Imports System.ComponentModel
Imports System.Reflection
Imports SKINPPDOTNETLib
Imports Xunit

''' <summary>
''' Drives AllControlsTest as Sub Main joins it: a SkinPPDotNetClass set as SkinPPObj before the
''' form loads. Under Mono a button on a tab page that is not shown does nothing on PerformClick,
''' so each test first selects the page that holds its button.
''' </summary>
Public Class AllControlsTestTests

    ''' <summary>
    ''' Show raises Load, so SkinPPObj is assigned first; assigning it after Show would leave the
    ''' bars without resource IDs.
    ''' </summary>
    Private Shared Function ShowForm(ByVal skin As SkinPPDotNetClass) As AllControlsTest
        Dim form As New AllControlsTest()
        form.SkinPPObj = skin
        form.Show()
        Return form
    End Function

    <Fact>
    Public Sub Start_GivesFourProgressBarsTheirSkinResourceIds()
        Dim skin As New SkinPPDotNetClass()
        Using form As AllControlsTest = ShowForm(skin)
            ' SetWindowResID returns the ID the handle held before, so passing 0 reads back what
            ' Load set; SubsectionProgress was never given one, so it yields 0.
            Assert.Equal(100, skin.SetWindowResID(form.ColorProgress.Handle.ToInt32, 0))
            Assert.Equal(101, skin.SetWindowResID(form.ShowTextProgressColor.Handle.ToInt32, 0))
            Assert.Equal(104, skin.SetWindowResID(form.SmoothProgress.Handle.ToInt32, 0))
            Assert.Equal(105, skin.SetWindowResID(form.ShowTextProgressImage.Handle.ToInt32, 0))
            Assert.Equal(0, skin.SetWindowResID(form.SubsectionProgress.Handle.ToInt32, 0))
        End Using
    End Sub

    <Fact>
    Public Sub Start_WithoutSkinObject_ShowsTheFormUnskinned()
        ' With Nothing, Load exits at its first check without touching any bar, and the form still
        ' shows.
        Using form As AllControlsTest = ShowForm(Nothing)
            Assert.True(form.Visible)
        End Using
    End Sub

    <Fact>
    Public Sub StepProgress_MovesEachOfTheFiveBarsBy10()
        Using form As AllControlsTest = ShowForm(New SkinPPDotNetClass())
            form.tabControl1.SelectedTab = form.ProgressAndTrackBar
            Dim bars As ProgressBar() = {form.ColorProgress, form.ShowTextProgressColor, form.SmoothProgress, form.ShowTextProgressImage, form.SubsectionProgress}
            ' The expected values are read before the click, so this holds only while every bar
            ' starts at least 10 below its Maximum; otherwise ProgressStep would clamp or wrap.
            Dim expected As Integer() = bars.Select(Function(bar) bar.Value + 10).ToArray()

            form.StartAni.PerformClick()

            Assert.Equal(expected, bars.Select(Function(bar) bar.Value).ToArray())
        End Using
    End Sub

    <Fact>
    Public Sub StepProgress_StopsAtMaximumThenStartsAgainFromZero()
        Using form As AllControlsTest = ShowForm(New SkinPPDotNetClass())
            form.tabControl1.SelectedTab = form.ProgressAndTrackBar
            form.ColorProgress.Value = 30
            ' Lowering Maximum to 55 makes the first step clamp at 55 instead of adding the full
            ' 10.
            form.SubsectionProgress.Maximum = 55
            ' SmoothProgress is expected to go 90, 100, 10, 20 over three clicks.
            form.SmoothProgress.Value = 90

            form.StartAni.PerformClick()
            Assert.Equal(40, form.ColorProgress.Value)
            Assert.Equal(55, form.SubsectionProgress.Value)
            Assert.Equal(100, form.SmoothProgress.Value)

            ' A bar found at Maximum is reset to 0 and stepped in the same click, so it shows 10,
            ' never 0.
            form.StartAni.PerformClick()
            Assert.Equal(10, form.SubsectionProgress.Value)
            Assert.Equal(10, form.SmoothProgress.Value)

            form.StartAni.PerformClick()
            Assert.Equal(20, form.SmoothProgress.Value)
        End Using
    End Sub

    <Fact>
    Public Sub CommonDialogButtons_EachShowTheirOwnDialog()
        Using form As AllControlsTest = ShowForm(New SkinPPDotNetClass())
            form.tabControl1.SelectedTab = form.CommonDialogs
            ' Component is the value type so that PrintPreviewDialog, which is a Form, and the
            ' CommonDialog subclasses fit in one map.
            Dim cases As New Dictionary(Of Button, Component) From {
                {form.OpenFileDialogButton, form.openFileDialog1},
                {form.SaveFileDialogButton, form.saveFileDialog1},
                {form.FolderBrowserDialogButton, form.folderBrowserDialog1},
                {form.FontDialogButton, form.fontDialog1},
                {form.ColorDialogButton, form.colorDialog1},
                {form.PrintPreviewDialogButton, form.printPreviewDialog1}}
            For Each pair As KeyValuePair(Of Button, Component) In cases
                ' Same checks identity: the window the click opened must be the one owned by the
                ' paired component.
                Assert.Same(DialogWindow(pair.Value), WindowShownBy(pair.Key, form))
            Next
        End Using
    End Sub

    <Fact>
    Public Sub Close_ClosesTheForm()
        ' No Using block, because closing a form shown with Show disposes it, and IsDisposed is
        ' how the close is seen.
        Dim form As AllControlsTest = ShowForm(New SkinPPDotNetClass())

        form.CloseThis.PerformClick()

        Assert.True(form.IsDisposed)
    End Sub

    ''' <summary>The window a dialog component shows: the component itself, or Mono's form inside a CommonDialog.</summary>
    Private Shared Function DialogWindow(ByVal dialog As Component) As Form
        If TypeOf dialog Is Form Then Return DirectCast(dialog, Form)
        ' On a framework without a private field named form, GetField returns Nothing and this
        ' line throws.
        Return DirectCast(GetType(CommonDialog).GetField("form", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(dialog), Form)
    End Function

    ''' <summary>Clicks the button and returns the window it shows modally, closing that window again.</summary>
    Private Shared Function WindowShownBy(ByVal button As Button, ByVal owner As Form) As Form
        Dim shown As Form = Nothing
        ' The timer is started before the click because ShowDialog blocks; its ticks run inside
        ' the modal loop, and closing the dialog lets PerformClick return.
        Using closer As New Timer With {.Interval = 100}
            AddHandler closer.Tick,
                Sub()
                    ' Any visible open form other than the owner counts as the dialog; while none
                    ' is found, the timer keeps ticking.
                    shown = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(f) f IsNot owner AndAlso f.Visible)
                    If shown IsNot Nothing Then
                        ' Stopping first keeps a later tick from closing some other form.
                        closer.Stop()
                        shown.Close()
                    End If
                End Sub
            closer.Start()
            button.PerformClick()
        End Using
        ' If the click showed nothing, PerformClick returns at once and this is Nothing.
        Return shown
    End Function
End Class
