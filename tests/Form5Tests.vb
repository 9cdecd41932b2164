''' <summary>
''' Drives a real Form5 on the screen, started in a temporary folder that holds data\, through its
''' own buttons. The message box each click opens is closed by a timer, which keeps its title.
''' </summary>
Public Class Form5Tests
    Implements IDisposable

    ' Each file, the left (clean copy) and right (backup) buttons that restore it, and its clean copy's box.
    Private Shared ReadOnly Jobs As String()() = {
        New String() {"vehicles.ide", "Button1", "Button7", "vehicles"},
        New String() {"handling.cfg", "Button2", "Button8", "handling"},
        New String() {"weapon.dat", "Button5", "Button10", "weapon"},
        New String() {"carmods.dat", "Button3", "Button9", "carmods"},
        New String() {"carcols.dat", "Button4", "Button11", "carcols"}}

    Private ReadOnly Folder As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
    Private ReadOnly Window As New Form5

    Public Sub New()
        Directory.CreateDirectory(Path.Combine(Folder, "data"))
        Environment.CurrentDirectory = Folder
        Window.Show()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Window.Close()
        Environment.CurrentDirectory = Path.GetTempPath()
        Directory.Delete(Folder, True)
    End Sub

    Private Function DataFile(name As String) As String
        Return Path.Combine(Folder, "data", name)
    End Function

    Private Shared Function CleanCopy(box As String) As String
        Return New System.ComponentModel.ComponentResourceManager(GetType(Form5)).GetString(box & ".Text")
    End Function

    ''' <summary>Clicks the named button and returns the title of the message box it showed.</summary>
    Private Function Click(button As String) As String
        Dim title As String = Nothing
        Using closer As New Timer With {.Interval = 50}
            AddHandler closer.Tick, Sub()
                                        For Each box As Form In Application.OpenForms.Cast(Of Form).ToArray()
                                            If box IsNot Window Then
                                                title = box.Text
                                                box.Close()
                                            End If
                                        Next
                                    End Sub
            closer.Start()
            DirectCast(Window.Controls.Find(button, True)(0), Button).PerformClick()
        End Using
        Return title
    End Function

    <Fact>
    Public Sub EachLeftButtonRestoresItsFileFromTheCleanCopy()
        For Each job In Jobs
            Assert.Equal("Status", Click(job(1)))
            Assert.Equal(CleanCopy(job(3)), File.ReadAllText(DataFile(job(0))))
            File.Delete(DataFile(job(0)))
        Next
    End Sub

    <Fact>
    Public Sub RestoreAllWritesAllFiveFiles()
        Assert.Equal("Status", Click("Button6"))
        For Each job In Jobs
            Assert.Equal(CleanCopy(job(3)), File.ReadAllText(DataFile(job(0))))
        Next
    End Sub

    <Fact>
    Public Sub EachRightButtonRestoresItsFileFromItsBackup()
        For Each job In Jobs
            Dim backup = "first line of " & job(0) & ".bak" & vbCrLf & "second line" & vbCrLf
            File.WriteAllText(DataFile(job(0)), "damaged")
            File.WriteAllText(DataFile(job(0) & ".bak"), backup)
            Assert.Equal("Status", Click(job(2)))
            Assert.Equal(backup, File.ReadAllText(DataFile(job(0))))
            Assert.Equal(backup, File.ReadAllText(DataFile(job(0) & ".bak")))
        Next
    End Sub

    <Fact>
    Public Sub RightButtonsShowAnErrorAndLeaveTheFileWhenTheBackupIsMissing()
        ' Every other backup is there, so a button that looks for the wrong .bak does not show the error.
        For Each job In Jobs
            File.WriteAllText(DataFile(job(0) & ".bak"), "backup")
        Next
        For Each job In Jobs
            File.Delete(DataFile(job(0) & ".bak"))
            File.WriteAllText(DataFile(job(0)), "live " & job(0))
            Assert.Equal("Error", Click(job(2)))
            Assert.Equal("live " & job(0), File.ReadAllText(DataFile(job(0))))
            File.WriteAllText(DataFile(job(0) & ".bak"), "backup")
        Next
    End Sub
End Class
