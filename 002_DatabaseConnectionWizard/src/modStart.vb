'modStart
#Region " Options and imports "


Option Strict Off
Imports System.Data.SqlClient
#End Region

#Region " Key code "

''' <summary>
''' Keeps one public DatabaseConnection for the whole program, and starts it by showing the Welcome
''' form modally until it closes.
''' </summary>
Module modStart
    Public DataConn As New DatabaseConnection

    <STAThread()> _
    Sub Main()
        'start form
        Dim f As New Welcome
        f.ShowDialog()
    End Sub
End Module

#End Region
