''' <summary>
''' 用于设置文件导出方式的类,GUI制作以及事件编写
''' </summary>
''' <remarks></remarks>
Public Class ExportDialog
    ''' <summary>
    ''' 得到设置界面的选区,决定导出的方式,采用对象映射原则
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub StoreChoice(ByVal sender As Object, ByVal e As System.EventArgs) Handles btn_ok.Click
        ' The radio handlers have already written the mode flags; if the dialog is cancelled,
        ' RestoreModes puts back those it opened with. Only this OK handler stores the first and
        ' last level.
        If DefaultRadio.Checked = True Then
            ExportSettings.sf = 1
            ExportSettings.sg = 0
            ExportSettings.sh = 0
        ElseIf SeparateFileRadio.Checked = True Then
            ExportSettings.sg = 1
            ExportSettings.sf = 0
            ExportSettings.sh = 0
        ElseIf rb_exportsomepages.Checked = True Then
            ExportSettings.sh = 1
            ExportSettings.sg = 0
            ExportSettings.sf = 0
            ExportSettings.si = Convert.ToInt32(levelCountFrom.Value) '获取从第几页提取那些页面
            ExportSettings.sj = Convert.ToInt32(levelCountTo.Value)  '获取提取到那里结束
        End If

    End Sub

    ''' <summary>
    ''' 选择默认导出方式的响应事件
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub OnDefaultChecked(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DefaultRadio.CheckedChanged
        If DefaultRadio.Checked = True Then
            ' Each radio sits in its own group box, so Windows Forms does not uncheck the others
            ' automatically; it is done here.
            SeparateFileRadio.Checked = False
            rb_exportsomepages.Checked = False
            LevelCountGroupBox.Enabled = False 'LevelCountGroupBox表示选取子话题层次中的一部分，
            ExportSettings.sg = 0
            ExportSettings.sf = 1
            ExportSettings.sh = 0
        End If
    End Sub

    ''' <summary>
    ''' 选择按照点线分支导出方式的响应事件
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub OnSeparateFileChecked(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SeparateFileRadio.CheckedChanged
        If SeparateFileRadio.Checked = True Then
            DefaultRadio.Checked = False
            rb_exportsomepages.Checked = False
            LevelCountGroupBox.Enabled = False
            ExportSettings.sg = 1
            ExportSettings.sf = 0
            ExportSettings.sh = 0
        End If
    End Sub

    ''' <summary>
    ''' 选择提取一定话题层次的响应事件
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub OnExportSomePagesChecked(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rb_exportsomepages.CheckedChanged
        If rb_exportsomepages.Checked = True Then
            DefaultRadio.Checked = False
            SeparateFileRadio.Checked = False
            LevelCountGroupBox.Enabled = True
            ExportSettings.sg = 0
            ExportSettings.sf = 0
            ExportSettings.sh = 1
        End If
    End Sub

    ''' <summary>
    ''' 根据值来得到最终的判别
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub ShowStoredChoice(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        openedModes = New Integer() {ExportSettings.sf, ExportSettings.sg, ExportSettings.sh}
        ' Flags are tested in this order, so the first flag set to 1 wins. If none is 1, no option
        ' is checked.
        If ExportSettings.sf = 1 Then
            DefaultRadio.Checked = True
        ElseIf ExportSettings.sg = 1 Then
            SeparateFileRadio.Checked = True
        ElseIf ExportSettings.sh = 1 Then
            ' Checking this radio runs OnExportSomePagesChecked, which enables the level group box.
            rb_exportsomepages.Checked = True
            ' Value must lie between the spinner's Minimum of 1 and its default Maximum of 100,
            ' otherwise the assignment throws.
            Me.levelCountFrom.Value = ExportSettings.si
            Me.levelCountTo.Value = ExportSettings.sj
        End If

    End Sub

    ''' <summary>
    ''' 打开时的导出方式,取消时由RestoreModes还原
    ''' </summary>
    ''' <remarks></remarks>
    Private openedModes As Integer()

    ''' <summary>
    ''' 未按确定而关闭时,还原打开时的导出方式
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub RestoreModes(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.FormClosed
        If Me.DialogResult <> System.Windows.Forms.DialogResult.OK Then
            ExportSettings.sf = openedModes(0)
            ExportSettings.sg = openedModes(1)
            ExportSettings.sh = openedModes(2)
        End If
    End Sub

End Class
