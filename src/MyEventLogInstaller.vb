Imports System.ComponentModel

Imports System.Configuration.Install

''' <summary>
''' RunInstaller lets the installer tools run this class, which registers the event source in the
''' Application log. The source has to be registered before events can be written under it, and
''' registering it needs administrative rights.
''' </summary>
<RunInstaller(True)> _
Public Class MyEventLogInstaller
    Inherits Installer

    Private myEventLogInstaller As EventLogInstaller

Public Sub New()
    MyBase.New()

    ' Create an instance of an 'EventLogInstaller'.
    myEventLogInstaller = New EventLogInstaller

    ' Set the 'Source' of the event log, to be created.
    myEventLogInstaller.Source = "DrameTro Virtual Stripchart"

    ' Set the 'Log' that the source is created in.
    myEventLogInstaller.Log = "Application"

    ' Add myEventLogInstaller to 'InstallerCollection'.
    Installers.Add(myEventLogInstaller)
End Sub 'New 

Public Shared Sub Main()
End Sub
End Class 'MyEventLogInstaller 
