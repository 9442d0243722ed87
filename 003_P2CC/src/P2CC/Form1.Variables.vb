Imports System.Runtime.InteropServices, System.Drawing.Text
Imports System.Runtime.Serialization.Formatters.Binary
Imports System.Environment
Imports System.Drawing
Imports System.Threading.Thread

Namespace P2CC
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region "Variables"
    'PNS Editor

#End Region

End Class
End Namespace
