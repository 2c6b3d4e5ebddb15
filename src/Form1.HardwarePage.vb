Option Explicit On
Imports Microsoft.VisualBasic.Logging
Imports System.Runtime.CompilerServices

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region "Hardware Tab, Page Hardware Testing"

#End Region

End Class
