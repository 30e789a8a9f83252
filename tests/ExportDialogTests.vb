' The tests share the ExportSettings flags, so none may run beside another.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Shows the dialog as its caller does and reads the flags and the controls afterwards.
''' </summary>
Public Class ExportDialogTests

    ''' <summary>Stores the flags, then shows a new dialog, so that its Load runs on them.</summary>
    Private Shared Function ShowWithFlags(ByVal f As Integer, ByVal g As Integer, ByVal h As Integer, ByVal i As Integer, ByVal j As Integer) As ExportDialog
        ExportSettings.sf = f
        ExportSettings.sg = g
        ExportSettings.sh = h
        ExportSettings.si = i
        ExportSettings.sj = j
        Dim dialog As New ExportDialog()
        dialog.Show()
        Return dialog
    End Function

    ''' <summary>The two level spinners are private to the dialog.</summary>
    Private Shared Function Spinner(ByVal dialog As ExportDialog, ByVal name As String) As NumericUpDown
        Return CType(GetType(ExportDialog).GetProperty(name, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(dialog, Nothing), NumericUpDown)
    End Function

    ''' <summary>Shows the dialog in the default mode, then chooses the range 3 to 5 without storing it.</summary>
    Private Shared Function ShowWithRangeChosen() As ExportDialog
        Dim dialog As ExportDialog = ShowWithFlags(1, 0, 0, 1, 2)
        dialog.rb_exportsomepages.Checked = True
        Spinner(dialog, "levelCountFrom").Value = 3
        Spinner(dialog, "levelCountTo").Value = 5
        Return dialog
    End Function

    ' Load shows the stored choice.

    <Fact>
    Public Sub LoadChecksDefaultOptionAndDisablesLevels()
        Using dialog As ExportDialog = ShowWithFlags(1, 0, 1, 3, 5)
            Assert.True(dialog.DefaultRadio.Checked)
            Assert.False(dialog.SeparateFileRadio.Checked)
            Assert.False(dialog.rb_exportsomepages.Checked)
            Assert.False(dialog.LevelCountGroupBox.Enabled)
            Assert.Equal(0, ExportSettings.sh)
        End Using
    End Sub

    <Fact>
    Public Sub LoadChecksRangeOptionAndPutsLevelsIntoSpinners()
        Using dialog As ExportDialog = ShowWithFlags(0, 0, 1, 3, 5)
            Assert.True(dialog.rb_exportsomepages.Checked)
            Assert.False(dialog.DefaultRadio.Checked)
            Assert.True(dialog.LevelCountGroupBox.Enabled)
            Assert.Equal(3D, Spinner(dialog, "levelCountFrom").Value)
            Assert.Equal(5D, Spinner(dialog, "levelCountTo").Value)
        End Using
    End Sub

    <Fact>
    Public Sub LoadTakesFirstFlagThatIsOneAndChecksNothingWithoutOne()
        Using dialog As ExportDialog = ShowWithFlags(0, 1, 1, 3, 5)
            Assert.True(dialog.SeparateFileRadio.Checked)
            Assert.False(dialog.rb_exportsomepages.Checked)
            Assert.Equal(0, ExportSettings.sh)
        End Using
        Using dialog As ExportDialog = ShowWithFlags(0, 0, 0, 3, 5)
            Assert.False(dialog.DefaultRadio.Checked Or dialog.SeparateFileRadio.Checked Or dialog.rb_exportsomepages.Checked)
        End Using
    End Sub

    ' Checking one option unchecks the others and writes the mode flags at once.

    <Fact>
    Public Sub CheckingAnOptionUnchecksTheOthersAndWritesFlags()
        Using dialog As ExportDialog = ShowWithFlags(1, 0, 0, 1, 2)
            dialog.rb_exportsomepages.Checked = True
            Assert.False(dialog.DefaultRadio.Checked)
            Assert.True(dialog.LevelCountGroupBox.Enabled)
            Assert.Equal({0, 0, 1}, {ExportSettings.sf, ExportSettings.sg, ExportSettings.sh})
            dialog.SeparateFileRadio.Checked = True
            Assert.False(dialog.rb_exportsomepages.Checked)
            Assert.False(dialog.LevelCountGroupBox.Enabled)
            Assert.Equal({0, 1, 0}, {ExportSettings.sf, ExportSettings.sg, ExportSettings.sh})
            dialog.DefaultRadio.Checked = True
            Assert.False(dialog.SeparateFileRadio.Checked)
            Assert.Equal({1, 0, 0}, {ExportSettings.sf, ExportSettings.sg, ExportSettings.sh})
        End Using
    End Sub

    ' OK stores the mode and, for a range, its levels; Cancel puts back the mode it opened with.

    <Fact>
    Public Sub OkStoresRangeLevels()
        Using dialog As ExportDialog = ShowWithRangeChosen()
            dialog.btn_ok.PerformClick()
            Assert.Equal(DialogResult.OK, dialog.DialogResult)
            Assert.Equal({0, 0, 1, 3, 5}, {ExportSettings.sf, ExportSettings.sg, ExportSettings.sh, ExportSettings.si, ExportSettings.sj})
        End Using
    End Sub

    <Fact>
    Public Sub CancelPutsBackModeAndOnlyOkInRangeModeStoresLevels()
        Using dialog As ExportDialog = ShowWithRangeChosen()
            dialog.btn_cancel.PerformClick()
            dialog.Close()
            Assert.Equal(DialogResult.Cancel, dialog.DialogResult)
            Assert.Equal({1, 0, 0, 1, 2}, {ExportSettings.sf, ExportSettings.sg, ExportSettings.sh, ExportSettings.si, ExportSettings.sj})
        End Using
        Using dialog As ExportDialog = ShowWithRangeChosen()
            dialog.DefaultRadio.Checked = True
            dialog.btn_ok.PerformClick()
            Assert.Equal({1, 0, 0, 1, 2}, {ExportSettings.sf, ExportSettings.sg, ExportSettings.sh, ExportSettings.si, ExportSettings.sj})
        End Using
    End Sub

End Class
