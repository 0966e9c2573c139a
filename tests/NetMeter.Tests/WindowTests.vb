''' <summary>The program's windows, created and shown as the program does; they need an X display.</summary>
Friend Module Windows
    Friend Function Child(window As Form, name As String) As Control
        ' Find with True also searches nested containers, and Single throws on zero or several
        ' matches, so a renamed or duplicated control fails the test at the lookup.
        Return window.Controls.Find(name, True).Single()
    End Function
End Module

''' <summary>
''' Sharing the xUnit collection Windows makes these classes' tests run one after another instead of
''' in parallel on the same display.
''' </summary>
<Collection("Windows")>
Public Class AboutFormTests

    <Fact>
    Public Sub ShowsTheAssemblyVersion()
        Using about As New AboutForm()
            about.Show()
            ' The expected text must change whenever the assembly version changes.
            Assert.Equal("8.0.0.1", Child(about, "program_version").Text)
        End Using
    End Sub

    <Fact>
    Public Sub ShowsPlatformAndInstallDateOfThisMachine()
        Using about As New AboutForm()
            about.Show()
            Assert.Equal(If(Environment.Is64BitOperatingSystem, "64-bit", "32-bit"), Child(about, "os_patform").Text)
            ' Both sides start from the file's write time: the stub turns it into a DMTF string,
            ' and that string converts back to the same local time, so CStr of it is what the
            ' label should show.
            Assert.Equal(CStr(IO.File.GetLastWriteTime("/etc/machine-id")), Child(about, "os_installdate").Text)
        End Using
    End Sub

    <Fact>
    Public Sub CloseHidesTheWindow()
        Using about As New AboutForm()
            about.Show()
            DirectCast(Child(about, "CloseBtn"), Button).PerformClick()
            Assert.False(about.Visible)
        End Using
    End Sub

End Class

<Collection("Windows")>
Public Class ErrorFormTests

    <Fact>
    Public Sub ShowsMessageAndStackTraceAndCopiesThem()
        Dim thrown As Exception = Nothing
        Try
            ' The exception is thrown and caught so that it carries a StackTrace; a merely
            ' constructed one has none for the Contains check to find.
            Throw New ComponentModel.Win32Exception(2, "Cannot find the specified file")
        Catch ex As Exception
            thrown = ex
        End Try
        Using errorWindow As New ErrorForm(thrown)
            errorWindow.Show()
            Dim shownText = Child(errorWindow, "textBox1").Text
            Assert.StartsWith("Message: Cannot find the specified file" & vbCrLf, shownText)
            Assert.Contains(thrown.StackTrace, shownText)
            DirectCast(Child(errorWindow, "button_copy"), Button).PerformClick()
            Assert.Equal(shownText, Clipboard.GetText())
        End Using
    End Sub

End Class
