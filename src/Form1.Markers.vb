Option Strict On

Imports System.IO.Ports


Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Private AUselector As Byte = 0
    Private MerkerButtonGetSetting As Byte = 0
    Private MarkerDataSafed As Byte = 0
    Private MarkerDataTransfered As Object = 0

    ''' <summary>
    ''' InitializeComponent builds the form's controls, so it must run before any control is used.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

End Class
