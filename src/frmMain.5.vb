Imports System.Object
Imports System.Threading
Imports System.IO.Ports
Imports System.Math
Imports System.Single
Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

#End Region

End Class
