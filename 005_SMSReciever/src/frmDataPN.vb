Option Strict Off
Option Explicit On

Imports System
Imports System.Data.OleDb
Imports Microsoft.VisualBasic.DateAndTime
Imports System.Web.Mail.SmtpMail
Imports System.Web.Mail.MailMessage
Imports System.Net.Mail
Imports System.Drawing
Imports System.Drawing.Color
Imports System.Drawing.Printing
Imports iNetConn
Imports SMS_COMAPILib

Partial Public Class frmDataPN
	Inherits System.Windows.Forms.Form
#Region " Windows Form Designer generated code "
	
#End Region

End Class
