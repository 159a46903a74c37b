' Declares the form's shared state fields, a constructor that builds the designer controls, and a
' Dispose override that releases them before base cleanup.
Option Strict Off
Option Explicit On
Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    'Flash
    Public page_name As Integer = 0
    Public FActivegraph As Integer = 0 ' Kiem tra graph hien hanh
    Public FStrech As Integer = 0
    Dim e_count As Integer

    ''' <summary>
    ''' VB array bounds are inclusive, so this holds eight bytes, indices 0 to 7.
    ''' </summary>
    Private OutputReportData(7) As Byte

    Private InputReportData(7) As Byte

    Private a(10000000) As Byte
    Public FGridSelected(655360) As Boolean
    Public MaxSYS As Integer = 250
    Public MaxDIA As Integer = 150

    Public Sub New()
        InitializeComponent()
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Skipped during finalization.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub
End Class
