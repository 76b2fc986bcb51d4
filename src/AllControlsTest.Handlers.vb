' Event handlers for a control-showcase form. Dialog buttons open each common dialog modally, and
' Load hands four progress bars to the SkinPPObj skin instance with resource IDs. One button
' advances five progress bars together through a shared stepping routine. Skinning in Load is
' skipped when SkinPPObj is Nothing, while stepping works either way.
Imports SKINPPDOTNETLib '非.NET的Interop组件必须先导入再使用

Partial Public Class AllControlsTest
    Inherits System.Windows.Forms.Form
    '下面Public的变量，一个对象生成后就是一个皮肤控制实例，外界的各个函数或过程在调用时都是对
    '这个实例操作的。和别的类管理对象一样，如果在有些模式下不希望Form窗口换肤，完全可以不设置
    '此变量，可以建立单独的类来管理皮肤，如SkinManager类，这个类初始化多个实例，和各个窗体管理
    '器相连，然后就可以根据需要管理多个实例，让不同的窗体换不同的肤，而不象现在一样整个界面只能
    '用相同的皮肤。有了实例只需初始化就可以像其他类一样使用

    '系统CommonDialog

    Private Sub OpenFileDialogButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OpenFileDialogButton.Click
        ' Modal; the returned DialogResult and the chosen file are not read here.
        openFileDialog1.ShowDialog()
    End Sub

    Private Sub SaveFileDialogButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveFileDialogButton.Click
        saveFileDialog1.ShowDialog()
    End Sub

    Private Sub FolderBrowserDialogButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FolderBrowserDialogButton.Click
        folderBrowserDialog1.ShowDialog()
    End Sub

    Private Sub FontDialogButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FontDialogButton.Click
        fontDialog1.ShowDialog()
    End Sub

    Private Sub ColorDialogButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ColorDialogButton.Click
        colorDialog1.ShowDialog()
    End Sub

    Private Sub PrintPreviewDialogButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrintPreviewDialogButton.Click
        printPreviewDialog1.ShowDialog()
    End Sub

    ''' <summary>
    ''' Without SkinPPObj the form is left unskinned.
    ''' Reading Handle creates the bar's window if it does not exist yet.
    ''' </summary>
    Private Sub AllControlsTest_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If SkinPPObj Is Nothing Then Exit Sub
        'SetWindowResID只是替换了控件绘制的函数，所以不必一定保存下下面返回值
        SkinPPObj.SetWindowResID(ColorProgress.Handle.ToInt32, 100)
        SkinPPObj.SetWindowResID(ShowTextProgressColor.Handle.ToInt32, 101)
        SkinPPObj.SetWindowResID(SmoothProgress.Handle.ToInt32, 104)
        SkinPPObj.SetWindowResID(ShowTextProgressImage.Handle.ToInt32, 105)
    End Sub

    ''' <summary>
    ''' Advances a bar by 10, clamping at Maximum and wrapping to 0 after a full bar: with Maximum
    ''' 100, 95 becomes 100, and the next call resets to 0 then sets 10.
    ''' </summary>
    Private Sub ProgressStep(ByVal progress As ProgressBar)
        Dim i As Integer = progress.Value
        ' A bar that is already full restarts from zero instead of staying full.
        If progress.Value >= progress.Maximum Then
            progress.Value = 0
            i = 0
        End If

        ' The clamp keeps Value within range, since assigning above Maximum throws
        ' ArgumentOutOfRangeException.
        If i + 10 > progress.Maximum Then
            progress.Value = progress.Maximum
        Else
            progress.Value = i + 10
        End If
    End Sub

    Private Sub StartAni_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StartAni.Click
        ProgressStep(ColorProgress)
        ProgressStep(ShowTextProgressColor)
        ProgressStep(SmoothProgress)
        ProgressStep(ShowTextProgressImage)
        ' SubsectionProgress is stepped here but gets no resource ID in Load.
        ProgressStep(SubsectionProgress)
    End Sub

    Private Sub CloseThis_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloseThis.Click
        Me.Close()
    End Sub

End Class
