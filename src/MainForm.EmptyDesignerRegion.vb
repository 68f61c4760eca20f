Imports System.Math
Imports Microsoft.VisualBasic.Compatibility
Imports System.Data.OleDb
Imports WindowsApplication4.AppSettings
Imports WindowsApplication4.dam


Partial Public Class MainForm
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

#End Region

End Class
