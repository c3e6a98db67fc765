' Declares the form's public WithEvents labels and text boxes for phone status, outgoing mail
' settings and POP3 account settings; none has an initializer, so each stays Nothing until
' assigned.
Imports System.Threading
Imports SMSReciever.Common
Imports System.Net.Mail
Imports System.Web
Imports System.IO.Ports
Imports System.Drawing.printing
Imports System.ServiceProcess
Imports Microsoft.Win32

Partial Public Class frmSMSReciever
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' WithEvents lets Handles clauses bind to these controls, and assigning a new control to a
    ''' field moves those handlers from the old instance to the new one.
    ''' </summary>
    Public WithEvents lblPhoneName As System.Windows.Forms.Label
    Public WithEvents lblModel2 As System.Windows.Forms.Label
    Public WithEvents lblPhoneName2 As System.Windows.Forms.Label
    ''' <summary>
    ''' Mail settings pair each text box with a label for SMTP server, subject, sender and two
    ''' server names.
    ''' </summary>
    Public WithEvents txtMailSmtpServer As System.Windows.Forms.TextBox
    Public WithEvents lblMailSmtpServer As System.Windows.Forms.Label
    Public WithEvents txtMailSubject As System.Windows.Forms.TextBox
    Public WithEvents lblMailSubject As System.Windows.Forms.Label
    Public WithEvents txtMailFrom As System.Windows.Forms.TextBox
    Public WithEvents lblMailFrom As System.Windows.Forms.Label
    Public WithEvents txtMailServerName As System.Windows.Forms.TextBox
    Public WithEvents lblMailServerName As System.Windows.Forms.Label
    Public WithEvents lblSignal11 As System.Windows.Forms.Label
    Public WithEvents lblBattery11 As System.Windows.Forms.Label
    ''' <summary>
    ''' POP3 settings pair labels and text boxes for server name, port, password and user name.
    ''' </summary>
    Public WithEvents lblPop3ServerName As System.Windows.Forms.Label
    Public WithEvents lblPop3ServerPort As System.Windows.Forms.Label
    Public WithEvents lblPop3ServerPassword As System.Windows.Forms.Label
    Public WithEvents lblPop3ServerUserName As System.Windows.Forms.Label
    Public WithEvents txtPop3ServerName As System.Windows.Forms.TextBox
    Public WithEvents txtPop3ServerPassword As System.Windows.Forms.TextBox
    Public WithEvents txtPop3ServerUserName As System.Windows.Forms.TextBox
    Public WithEvents txtPop3ServerPort As System.Windows.Forms.TextBox
    Public WithEvents txtMailServerName2 As System.Windows.Forms.TextBox
    Public WithEvents lblMailServerName2 As System.Windows.Forms.Label

End Class
