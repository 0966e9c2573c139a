' Fills an about dialog on load with the running assembly's four-part version, the OS description
' and major.minor version, and the runtime version. It also shows two values read through WMI from
' Win32_OperatingSystem: the architecture string and the install date. Each WMI helper catches any
' exception and returns an empty string, so a failed query leaves a blank label instead of
' stopping the load. The close button hides the form rather than closing it.
Imports System
Imports System.Diagnostics
Imports System.Reflection
Imports System.Management
Public Class AboutForm


    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        ' Opens the link through the shell, so whichever handler is registered for the address
        ' handles it.
        System.Diagnostics.Process.Start("http://www.syrivex.example/")
    End Sub

    ''' <summary>
    ''' Starts at "32-bit", so an instance without an OSArchitecture property keeps that default,
    ''' while a thrown query error gives an empty string.
    ''' </summary>
    Private Function GetOsPlatform()
        Dim osClass As ManagementClass = Nothing
        Dim osPlatform = "32-bit"
        Try
            osClass = New ManagementClass("Win32_OperatingSystem")
            With osClass
                Using instances As ManagementObjectCollection = .GetInstances()
                    For Each mgtObject As ManagementObject In instances
                        For Each propData As PropertyData In mgtObject.Properties
                            If propData.Name = "OSArchitecture" Then
                                osPlatform = propData.Value.ToString
                                ' This leaves only the property loop, so if several instances
                                ' exist the last one with the property wins.
                                Exit For
                            End If
                        Next
                    Next
                End Using
            End With

        Catch ex As Exception
            osPlatform = String.Empty
        Finally
            ' Disposal sits in Finally so the class is released whether or not the query throws.
            If osClass IsNot Nothing Then
                osClass.Dispose()
            End If
        End Try

        Return osPlatform
    End Function
    Public ReadOnly Property CurrentNMVersion() As String
        Get
            Dim ver As Version
            ver = System.Reflection.Assembly.GetExecutingAssembly.GetName.Version
            Return (ver.Major & "." & ver.Minor & "." & ver.Build & "." & ver.Revision)
        End Get

    End Property
   
    Private Sub AboutForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        program_version.Text = CurrentNMVersion
        os_name.Text = Environment.OSVersion.ToString()
        ' For example, OS version 10.0.19045 shows as "10.0".
        os_version.Text = Environment.OSVersion.Version.Major.ToString() + "." + Environment.OSVersion.Version.Minor.ToString()
        nf_version.Text = Environment.Version.ToString()
        os_patform.Text = GetOsPlatform()
        os_installdate.Text = GetOsInstallDate()
    End Sub

    Private Function GetOsInstallDate()
        Dim installDate As Date
        Try
            Using osInfo As New ManagementObjectSearcher("SELECT * FROM Win32_OperatingSystem"), queryCollection As ManagementObjectCollection = osInfo.Get()
                For Each queryObject As ManagementObject In queryCollection
                    ' Converts the DMTF datetime text to a Date; with several instances the last
                    ' is kept, and with none the default Date is returned.
                    installDate = ManagementDateTimeConverter.ToDateTime(queryObject("InstallDate"))
                Next
            End Using

            Return installDate

        Catch ex As Exception
            Return ""
        End Try
    End Function

    Private Sub CloseBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloseBtn.Click
        ' Hides the form instead of disposing it, so the same instance can be shown again.
        If (Me.Visible) Then
            Me.Visible = False
            TopMost = False
        End If
    End Sub
End Class
