Option Strict Off
Option Explicit On

Imports System.Data.OleDb
Imports System.IO.Ports
Imports VB = Microsoft.VisualBasic
Imports System.ServiceModel
Imports System.Data.SqlClient

Partial Public Class WelteTra
    Inherits System.Windows.Forms.Form

#Region " Vacuum soft Interlock , delta p , delta h. "

#End Region

End Class
