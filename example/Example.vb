''' <summary>
''' Does the part of the program that shows the dialog: it opens it, prints the result and the
''' shared flags, opens it again after each OK and ends on Cancel or when the window is closed.
''' </summary>
Module Example
    Sub Main()
        Dim result As DialogResult
        Do
            Using dialog As New ExportDialog()
                result = dialog.ShowDialog()
            End Using
            Console.WriteLine("{0} sf={1} sg={2} sh={3} si={4} sj={5}", result, ExportSettings.sf, ExportSettings.sg, ExportSettings.sh, ExportSettings.si, ExportSettings.sj)
        Loop While result = DialogResult.OK
    End Sub
End Module
