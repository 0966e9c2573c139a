' Shows an exception's message and stack trace in a text box, with buttons to copy that text,
' restart the application or exit.
Imports System.Windows.Forms

Partial Public Class ErrorForm
    Dim ex As Exception

    Public Sub New(ByVal ex As Exception)
        InitializeComponent()
        Me.ex = ex
    End Sub

    Public Sub New()
        InitializeComponent()
    End Sub

    Private Sub button_copy_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles button_copy.Click
        Clipboard.SetText(textBox1.Text)
    End Sub

    Private Sub ErrorForm_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        ' Load reads ex, which only the constructor taking an exception sets, so the form must be
        ' built with that constructor.
        textBox1.Text = String.Format("Message: {0}" & ControlChars.NewLine & "Stack trace:" & _
        ControlChars.NewLine & ControlChars.NewLine & "{1}", ex.Message, ex.StackTrace)
    End Sub

    Private Sub button_restart_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles button_restart.Click
        ' The new instance is launched before Application.Exit closes this one.
        System.Diagnostics.Process.Start(Application.ExecutablePath)
        Application.Exit()
    End Sub

    Private Sub button_exit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles button_exit.Click
        Application.Exit()
    End Sub
End Class
