' Holds the form's shared state (device ID slots, version and chase settings) and builds and
' disposes the form's designer components.
Imports System.Runtime.InteropServices
Imports System.Timers

Partial Public Class TorreZo
    Inherits System.Windows.Forms.Form

    Public FirstRunFlag = 1
    Public AvailIDcount As Integer = 3
    ''' <summary>
    ''' Three slots, matching AvailIDcount, each starting at 65535; typed as Object, so element
    ''' access is late-bound.
    ''' </summary>
    Public AvailIDs As Object = New Integer(2) {65535, 65535, 65535}
    Public VersionString As String = ""
    Public DeviceFirmwareVersion As Integer = 0
    Public ChaseChan As Byte = 1
    Public ChaseLev As Byte = 0

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Sits in Finally so the base form is disposed even if disposing the component list
            ' throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub
End Class
