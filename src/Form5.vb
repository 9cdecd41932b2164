''' <summary>
''' Writes the text held in five controls (vehicles, handling, weapon, carmods, carcols) over
''' same-named files in the data folder, or copies a file's .bak backup over it. Buttons 1 to 5 each
''' write one control to its file, and Button6 writes all five in one pass. Buttons 7 to 11 each
''' check for one backup, load it into unic and then write it over the live file. All paths are
''' built from Environment.CurrentDirectory, so the files touched depend on the process's working
''' directory. The backup handlers share the FileReader field and use univ and unic as scratch text
''' between steps.
''' </summary>
Public Class Form5
    ''' <summary>
    ''' Each backup handler assigns a new reader and closes it before writing, so between clicks
    ''' this field holds either Nothing or a closed reader.
    ''' </summary>
    Dim FileReader As IO.StreamReader
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Passing False for append truncates an existing file or creates a new one; if the data
        ' folder itself is missing, the constructor throws before anything is written.
        Dim Writer As New IO.StreamWriter(Environment.CurrentDirectory & "\data\vehicles.ide", False)
        ' Write adds no trailing newline, so the file ends up byte-for-byte the control text in
        ' the writer's default UTF-8 encoding.
        Writer.Write(Me.vehicles.Text)
        ' Closing flushes the buffered text to disk, so the message below appears only after the
        ' file is complete.
        Writer.Close()
        MsgBox("File was restored successfully!", MsgBoxStyle.OkOnly, "Status")
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Dim Writer As New IO.StreamWriter(Environment.CurrentDirectory & "\data\handling.cfg", False)
        Writer.Write(Me.handling.Text)
        Writer.Close()
        MsgBox("File was restored successfully!", MsgBoxStyle.OkOnly, "Status")
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        Dim Writer As New IO.StreamWriter(Environment.CurrentDirectory & "\data\weapon.dat", False)
        Writer.Write(Me.weapon.Text)
        Writer.Close()
        MsgBox("File was restored successfully!", MsgBoxStyle.OkOnly, "Status")
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Dim Writer As New IO.StreamWriter(Environment.CurrentDirectory & "\data\carmods.dat", False)
        Writer.Write(Me.carmods.Text)
        Writer.Close()
        MsgBox("File was restored successfully!", MsgBoxStyle.OkOnly, "Status")
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Dim Writer As New IO.StreamWriter(Environment.CurrentDirectory & "\data\carcols.dat", False)
        Writer.Write(Me.carcols.Text)
        Writer.Close()
        MsgBox("File was restored successfully!", MsgBoxStyle.OkOnly, "Status")
    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        ' Writes handling, weapon, carmods, carcols and then vehicles, in that order; if any write
        ' throws, the earlier files are already replaced, the later ones are untouched, and no
        ' message is shown.
        Dim Writer As New IO.StreamWriter(Environment.CurrentDirectory & "\data\handling.cfg", False)
        Writer.Write(Me.handling.Text)
        Writer.Close()
        ' The same variable is reused only after the previous writer is closed, so only one of
        ' these files is open at any time.
        Writer = New IO.StreamWriter(Environment.CurrentDirectory & "\data\weapon.dat", False)
        Writer.Write(Me.weapon.Text)
        Writer.Close()
        Writer = New IO.StreamWriter(Environment.CurrentDirectory & "\data\carmods.dat", False)
        Writer.Write(Me.carmods.Text)
        Writer.Close()
        Writer = New IO.StreamWriter(Environment.CurrentDirectory & "\data\carcols.dat", False)
        Writer.Write(Me.carcols.Text)
        Writer.Close()
        Writer = New IO.StreamWriter(Environment.CurrentDirectory & "\data\vehicles.ide", False)
        Writer.Write(Me.vehicles.Text)
        Writer.Close()
        MsgBox("All files have been restored successfully!", MsgBoxStyle.OkOnly, "Status")
    End Sub

    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        ' CStr of the Boolean from FileExists gives "True" or "False", which the next line
        ' compares as text; univ is only a holding place for that flag.
        Me.univ.Text = CStr(My.Computer.FileSystem.FileExists(Environment.CurrentDirectory & "\data\vehicles.ide.bak"))
        If Me.univ.Text = "False" Then
            MsgBox("No back-up was found. File could not be restored.", MsgBoxStyle.Exclamation, "Error")
        Else
            ' The whole backup is read into unic first and the reader is closed before the live
            ' file is opened for writing.
            FileReader = New IO.StreamReader(Environment.CurrentDirectory & "\data\vehicles.ide.bak")
            unic.Text = FileReader.ReadToEnd
            FileReader.Close()
            ' Overwrites the live file, while the .bak file stays in place, so the same restore
            ' can be run again.
            Dim Restore As New IO.StreamWriter(Environment.CurrentDirectory & "\data\vehicles.ide", False)
            Restore.Write(Me.unic.Text)
            Restore.Close()
            MsgBox("File was successfully restored from back-up!", MsgBoxStyle.OkOnly, "Status")
            ' univ is cleared only after a successful restore; when no backup exists it keeps the
            ' text "False".
            univ.Text = ""
        End If
    End Sub

    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        ' Same check-read-overwrite sequence as Button7, applied to handling.cfg and its backup.
        Me.univ.Text = CStr(My.Computer.FileSystem.FileExists(Environment.CurrentDirectory & "\data\handling.cfg.bak"))
        If Me.univ.Text = "False" Then
            MsgBox("No back-up was found. File could not be restored.", MsgBoxStyle.Exclamation, "Error")
        Else
            FileReader = New IO.StreamReader(Environment.CurrentDirectory & "\data\handling.cfg.bak")
            unic.Text = FileReader.ReadToEnd
            FileReader.Close()
            Dim Restore As New IO.StreamWriter(Environment.CurrentDirectory & "\data\handling.cfg", False)
            Restore.Write(Me.unic.Text)
            Restore.Close()
            MsgBox("File was successfully restored from back-up!", MsgBoxStyle.OkOnly, "Status")
            univ.Text = ""
        End If
    End Sub

    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        ' Same sequence for carmods.dat and carmods.dat.bak.
        Me.univ.Text = CStr(My.Computer.FileSystem.FileExists(Environment.CurrentDirectory & "\data\carmods.dat.bak"))
        If Me.univ.Text = "False" Then
            MsgBox("No back-up was found. File could not be restored.", MsgBoxStyle.Exclamation, "Error")
        Else
            FileReader = New IO.StreamReader(Environment.CurrentDirectory & "\data\carmods.dat.bak")
            unic.Text = FileReader.ReadToEnd
            FileReader.Close()
            Dim Restore As New IO.StreamWriter(Environment.CurrentDirectory & "\data\carmods.dat", False)
            Restore.Write(Me.unic.Text)
            Restore.Close()
            MsgBox("File was successfully restored from back-up!", MsgBoxStyle.OkOnly, "Status")
            univ.Text = ""
        End If
    End Sub

    Private Sub Button11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button11.Click
        ' Button11, not Button10, handles carcols.dat and its backup.
        Me.univ.Text = CStr(My.Computer.FileSystem.FileExists(Environment.CurrentDirectory & "\data\carcols.dat.bak"))
        If Me.univ.Text = "False" Then
            MsgBox("No back-up was found. File could not be restored.", MsgBoxStyle.Exclamation, "Error")
        Else
            FileReader = New IO.StreamReader(Environment.CurrentDirectory & "\data\carcols.dat.bak")
            unic.Text = FileReader.ReadToEnd
            FileReader.Close()
            Dim Restore As New IO.StreamWriter(Environment.CurrentDirectory & "\data\carcols.dat", False)
            Restore.Write(Me.unic.Text)
            Restore.Close()
            MsgBox("File was successfully restored from back-up!", MsgBoxStyle.OkOnly, "Status")
            univ.Text = ""
        End If
    End Sub

    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click
        ' Button10 restores weapon.dat from weapon.dat.bak using the same steps.
        Me.univ.Text = CStr(My.Computer.FileSystem.FileExists(Environment.CurrentDirectory & "\data\weapon.dat.bak"))
        If Me.univ.Text = "False" Then
            MsgBox("No back-up was found. File could not be restored.", MsgBoxStyle.Exclamation, "Error")
        Else
            FileReader = New IO.StreamReader(Environment.CurrentDirectory & "\data\weapon.dat.bak")
            unic.Text = FileReader.ReadToEnd
            FileReader.Close()
            Dim Restore As New IO.StreamWriter(Environment.CurrentDirectory & "\data\weapon.dat", False)
            Restore.Write(Me.unic.Text)
            Restore.Close()
            MsgBox("File was successfully restored from back-up!", MsgBoxStyle.OkOnly, "Status")
            univ.Text = ""
        End If
    End Sub
End Class
