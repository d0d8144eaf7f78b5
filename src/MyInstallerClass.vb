' Installer component that launches the program's executable from the installation directory once
' installation is committed.
Imports System.ComponentModel
Imports System.Configuration.Install
Imports System.Reflection
Imports System.IO
Imports System.Diagnostics
''' <summary>
''' RunInstaller(True) lets installer tools find and run this class.
''' </summary>
<RunInstaller(True)> _
Public Class MyInstallerClass

    Inherits System.Configuration.Install.Installer
    Public Sub New()
        MyBase.New()

        ' Attach the 'Commited' event.  
        Try
            ' A failure to attach the handler is swallowed, so the install goes on without the
            ' launch.
            AddHandler Committed, New InstallEventHandler(AddressOf MyInstaller_Committed)
        Catch

        End Try
    End Sub 'New


    ''' <summary>
    ''' Only constructs an installer, which attaches the handler; it runs no install step.
    ''' </summary>
    Public Shared Sub Main()
        Dim myinst As New MyInstallerClass()
    End Sub 'Main

    Private Sub MyInstaller_Committed(ByVal sender As Object, ByVal e As InstallEventArgs)
        ' Define the path of the installed program.  
        Try

            ' The executable is looked for next to this assembly and started only if present; any
            ' error is ignored so it cannot fail the committed install.
            Dim exePath As String = _
                 Path.GetDirectoryName(Assembly.GetExecutingAssembly().Location)
            exePath = exePath & "\" & "ForeclosureUpdatePro.exe"
            If File.Exists(exePath) Then
                Process.Start(exePath)
            End If
        Catch
        End Try

    End Sub
    ' Override the 'Install' method.  
    Public Overrides Sub Install(ByVal savedState As System.Collections.IDictionary)
        MyBase.Install(savedState)
    End Sub

    ' Override the 'Commit' method.  
    Public Overrides Sub Commit(ByVal savedState As System.Collections.IDictionary)
        MyBase.Commit(savedState)
    End Sub

    ' Override the 'Rollback' method.  
    Public Overrides Sub Rollback(ByVal savedState As System.Collections.IDictionary)
        MyBase.Rollback(savedState)
    End Sub

    ' Override the 'Uninstall' method.  
    Public Overrides Sub Uninstall(ByVal savedState As System.Collections.IDictionary)
        MyBase.Uninstall(savedState)
    End Sub

End Class
