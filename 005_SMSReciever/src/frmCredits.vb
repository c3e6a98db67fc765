' Shows one phone number's account details and credit history, and lets the user add credits to
' it, recording each addition with its unit price. On load, the currency symbol and the per-credit
' cost are read from registry options. All rows of tblSMSTelNo are loaded into dsSMSPN, and the
' combo lists their numbers in the same order, so a combo index doubles as a row index. Picking a
' number fills the labels from that row and loads its tblCreditsTrans rows into the list view.
' Adding credits updates the balance and inserts a transaction row inside one database
' transaction, then appends that row to the list view and refills dsSMSPN to show the new balance.
' All database work shares the single connection sqlConn, which is opened and closed around each
' step.
Imports System.Data.OleDb
Imports Microsoft.Win32

Public Class frmCredits

    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Holds TelNo, Name, Email and Credits in that column order, and other methods read them by
    ''' position 0 to 3.
    ''' </summary>
    Dim dsSMSPN As System.Data.DataSet = New System.Data.DataSet()
    Dim adapterSMSPN As System.Data.OleDb.OleDbDataAdapter = New System.Data.OleDb.OleDbDataAdapter()
    Dim cmdTable As System.Data.OleDb.OleDbCommand

    ''' <summary>
    ''' Refilled for each selected number, with columns PhoneNumber, DateTime, Credits and Price
    ''' read by position.
    ''' </summary>
    Dim dsCreditTrans As System.Data.DataSet = New System.Data.DataSet()
    Dim adapterCreditTrans As System.Data.OleDb.OleDbDataAdapter = New System.Data.OleDb.OleDbDataAdapter()

    Private strAppPath As String = Application.StartupPath
    ''' <summary>
    ''' Points at Database.mdb in the application's startup folder, opened read-write.
    ''' </summary>
    Private strConn As String = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & _
                                strAppPath & "\Database.mdb;" & ";Jet OLEDB:Database Password=<DB_PASSWORD>;" & _
                                "Mode=ReadWrite"
    Private sqlConn As New OleDbConnection(strConn)

    ''' <summary>
    ''' Number to preselect in the combo after loading; the empty default leaves it blank.
    ''' </summary>
    Private strUserPN As String

    Public Sub New(Optional ByVal strNumber As String = "")

        InitializeComponent()
        strUserPN = strNumber

    End Sub

#Region " Registry Routines "

    Private Sub ReadAllRegValues()

        Me.ReadCurrencySymbol()
        Me.ReadCreditCost()

    End Sub

    ''' <summary>
    ''' Opens the options key under HKEY_LOCAL_MACHINE. If that key is absent, OpenSubKey yields
    ''' Nothing and GetValue throws, so the catch applies the same EUR default as a missing value.
    ''' The symbol is shown in both currency labels.
    ''' </summary>
    Private Sub ReadCurrencySymbol()

        Dim regKey As RegistryKey = Registry.LocalMachine

        Try
            regKey = regKey.OpenSubKey("Software\PriroRio\SchoolSMS\Options")
            Dim objValue As Object = regKey.GetValue("Currency symbol")
            regKey.Close()
            If Not objValue Is Nothing Then
                Me.lblCurrency1.Text = CType(objValue, String)
                Me.lblCurrency2.Text = CType(objValue, String)
            Else
                Me.lblCurrency1.Text = "EUR"
                Me.lblCurrency2.Text = "EUR"
            End If
        Catch
            Me.lblCurrency1.Text = "EUR"
            Me.lblCurrency2.Text = "EUR"
            CloseKey(regKey)
        End Try

    End Sub

    ''' <summary>
    ''' Follows the same pattern as ReadCurrencySymbol, with lblCreditCost falling back to "0".
    ''' AddCredits and btnAdd_Click later parse this label's text as the unit price.
    ''' </summary>
    Private Sub ReadCreditCost()

        Dim regKey As RegistryKey = Registry.LocalMachine

        Try
            regKey = regKey.OpenSubKey("Software\PriroRio\SchoolSMS\Options")
            Dim objValue As Object = regKey.GetValue("Credit cost")
            regKey.Close()
            If Not objValue Is Nothing Then
                Me.lblCreditCost.Text = CType(objValue, String)
            Else
                Me.lblCreditCost.Text = CType(0, String)
            End If
        Catch
            Me.lblCreditCost.Text = CType(0, String)
            CloseKey(regKey)
        End Try

    End Sub

#End Region

    ''' <summary>
    ''' Registry values are read first so that lblCreditCost holds a number before any cost is
    ''' calculated. If the fill fails, dsSMSPN has no table, PopulateCombo's lookup throws and is
    ''' logged, and the combo stays empty.
    ''' </summary>
    Private Sub frmCredits_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Me.ReadAllRegValues()

        'Populate cboUser
        Try
            sqlConn.Open()
            cmdTable = New System.Data.OleDb.OleDbCommand("SELECT TelNo,Name,Email,Credits FROM tblSMSTelNo", sqlConn)
            cmdTable.CommandType = CommandType.Text
            adapterSMSPN.SelectCommand = cmdTable
            adapterSMSPN.Fill(dsSMSPN)
        Catch
            ErrorLogger("frmCredits_Load", Microsoft.VisualBasic.Err)
        Finally
            sqlConn.Close()
        End Try

        Me.PopulateCombo()
        Me.cboUser.Text = strUserPN

    End Sub

    Private Sub frmCredits_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles MyBase.Closing

        ExitCleanout()

    End Sub

    ''' <summary>
    ''' On Error Resume Next lets the form close even if closing the connection raises an error.
    ''' </summary>
    Private Sub ExitCleanout()

        On Error Resume Next

        sqlConn.Close()
        dsSMSPN = Nothing
        adapterSMSPN = Nothing

    End Sub

    ''' <summary>
    ''' Adds TelNo values in row order, so combo index i always matches row i of dsSMSPN's first
    ''' table.
    ''' </summary>
    Private Sub PopulateCombo()

        Try
            Me.cboUser.Items.Clear()

            Dim CtrA As Integer
            For CtrA = 0 To dsSMSPN.Tables(0).Rows.Count - 1
                Me.cboUser.Items.Add(dsSMSPN.Tables(0).Rows(CtrA).Item(0).ToString)
            Next
        Catch
            ErrorLogger("frmCredits_PopulateCombo", Microsoft.VisualBasic.Err)
        End Try

    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click

        Me.Close()

    End Sub

    Private Sub nudCreditsAdd_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles nudCreditsAdd.ValueChanged

        Me.AddCredits()

    End Sub

    Private Sub nudCreditsAdd_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles nudCreditsAdd.KeyUp

        Me.AddCredits()

    End Sub

    ''' <summary>
    ''' Total cost is the unit price times the number of credits to add; for example, a cost of 2
    ''' and a value of 5 gives 10. A non-numeric cost text makes CDbl throw, and the error is
    ''' logged.
    ''' </summary>
    Private Sub AddCredits()

        Try
            Me.lblTotalCost.Text = CStr(CDbl(Me.lblCreditCost.Text) * Me.nudCreditsAdd.Value)
        Catch ex As Exception
            ErrorLogger("frmCredits_AddCredits", Microsoft.VisualBasic.Err)
        End Try

    End Sub

    Private Sub cboUser_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboUser.SelectedIndexChanged

        ' Resetting the count raises ValueChanged, which zeroes the displayed total for the newly
        ' chosen user.
        Me.nudCreditsAdd.Value = 0

        Try
            ' SelectedIndex is used directly as the row index, relying on the order kept by
            ' PopulateCombo.
            Me.lblName.Text = dsSMSPN.Tables(0).Rows(Me.cboUser.SelectedIndex).Item(1).ToString
            Me.lblEmail.Text = dsSMSPN.Tables(0).Rows(Me.cboUser.SelectedIndex).Item(2).ToString
            Me.lblCredits.Text = dsSMSPN.Tables(0).Rows(Me.cboUser.SelectedIndex).Item(3).ToString
        Catch ex As Exception
            ErrorLogger("frmCredits_cboUser_SelectedIndexChanged", Microsoft.VisualBasic.Err)
        End Try

        Dim cmdCreditTrans As New OleDbCommand
        Try
            sqlConn.Open()
            cmdCreditTrans.Connection = sqlConn
            cmdCreditTrans.CommandText = "SELECT PhoneNumber,DateTime,Credits,Price FROM " & _
                                         "tblCreditsTrans " & _
                                         "WHERE PhoneNumber = ?"
            ' OLE DB matches ? placeholders by position, so the parameter name serves only as a
            ' label.
            cmdCreditTrans.Parameters.AddWithValue("@PhoneNumber", Me.cboUser.Text)
            cmdCreditTrans.CommandType = CommandType.Text
            adapterCreditTrans.SelectCommand = cmdCreditTrans
            ' Clearing first keeps the previous number's transactions from piling up in the
            ' dataset.
            dsCreditTrans.Clear()
            adapterCreditTrans.Fill(dsCreditTrans)
        Catch
            ErrorLogger("frmCredits_cboUser_SelectedIndexChanged", Microsoft.VisualBasic.Err)
        Finally
            sqlConn.Close()
        End Try

        'Populate ListView
        Me.lvwTransaction.Items.Clear()

        Try
            Dim CtrA As Integer
            For CtrA = 0 To dsCreditTrans.Tables(0).Rows.Count - 1
                Dim lvItem As ListViewItem
                lvItem = Me.lvwTransaction.Items.Add(dsCreditTrans.Tables(0).Rows(CtrA).Item(1).ToString)
                Dim lvSubItem As ListViewItem.ListViewSubItem
                lvSubItem = lvItem.SubItems.Add(dsCreditTrans.Tables(0).Rows(CtrA).Item(2).ToString)
                lvSubItem = lvItem.SubItems.Add(dsCreditTrans.Tables(0).Rows(CtrA).Item(3).ToString)
                ' The fourth column is credits times price; for example, 5 credits at 2 shows 10.
                lvSubItem = lvItem.SubItems.Add(CStr(CSng(dsCreditTrans.Tables(0).Rows(CtrA).Item(2)) * _
                                                  CSng(dsCreditTrans.Tables(0).Rows(CtrA).Item(3))))
            Next
        Catch ex As Exception
            ErrorLogger("frmCredits_cboUser_SelectedIndexChanged", Microsoft.VisualBasic.Err)
        End Try

    End Sub

    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click

        ' Nothing is written when no number is entered or the credit count is zero.
        If Me.cboUser.Text.Length = 0 Or Me.nudCreditsAdd.Value = 0 Then Exit Sub

        Dim trans As OleDbTransaction = Nothing
        Try
            sqlConn.Open()
            trans = sqlConn.BeginTransaction()
        Catch
            ErrorLogger("frmCredits_cboUser_btnAdd_Click", Microsoft.VisualBasic.Err)
        End Try

        Dim cmdCreditsAdd As OleDbCommand = New OleDbCommand("UPDATE tblSMSTelNo SET Credits = Credits + ? WHERE TelNo = ?", _
                                                 sqlConn)
        ' Parameters follow the order of the ? placeholders, amount first and then number.
        cmdCreditsAdd.Parameters.AddWithValue("@Credits", Me.nudCreditsAdd.Value)
        cmdCreditsAdd.Parameters.AddWithValue("@TelNo", Me.cboUser.Text)
        cmdCreditsAdd.CommandType = CommandType.Text
        cmdCreditsAdd.Transaction = trans

        Try
            cmdCreditsAdd.ExecuteNonQuery()
        Catch ex As Exception
            cmdCreditsAdd.Cancel()
            sqlConn.Close()

            ErrorLogger("frmCredits_btnAdd_Click", Microsoft.VisualBasic.Err)
            Exit Sub
        End Try

        ' The balance update and this insert share trans, so the Commit below applies both
        ' together, and a failed insert rolls back the balance change as well.
        Dim cmdCreditsTrans As OleDbCommand = New OleDbCommand("INSERT INTO tblCreditsTrans (PhoneNumber,[DateTime],Credits,Price) " & _
                                                 "VALUES (?,?,?,?)", sqlConn)
        cmdCreditsTrans.Parameters.AddWithValue("@PhoneNumber", Me.cboUser.Text)
        ' The timestamp is stored as text in day.month.year hour:minute:second form.
        cmdCreditsTrans.Parameters.AddWithValue("@DateTime", Format(Date.Now, "dd.MM.yyyy HH:mm:ss"))
        cmdCreditsTrans.Parameters.AddWithValue("@Credits", Me.nudCreditsAdd.Value.ToString)
        cmdCreditsTrans.Parameters.AddWithValue("@Price", Me.lblCreditCost.Text)
        cmdCreditsTrans.CommandType = CommandType.Text
        cmdCreditsTrans.Transaction = trans

        Try
            cmdCreditsTrans.ExecuteNonQuery()
        Catch ex As Exception
            cmdCreditsTrans.Cancel()
            trans.Rollback()
            sqlConn.Close()

            ErrorLogger("frmCredits_btnAdd_Click", Microsoft.VisualBasic.Err)
            Exit Sub
        End Try
        trans.Commit()

        'Populate ListView
        Dim lvItem As ListViewItem
        ' The new row is appended locally rather than reloading tblCreditsTrans, and its total
        ' uses the same credits-times-price rule as the loaded rows.
        lvItem = Me.lvwTransaction.Items.Add(Format(Date.Now, "dd.MM.yyyy HH:mm:ss"))
        Dim lvSubItem As ListViewItem.ListViewSubItem
        lvSubItem = lvItem.SubItems.Add(CStr(Me.nudCreditsAdd.Value))
        lvSubItem = lvItem.SubItems.Add(Me.lblCreditCost.Text)
        lvSubItem = lvItem.SubItems.Add(CStr(CSng(Me.nudCreditsAdd.Value) * CSng(Me.lblCreditCost.Text)))

        'Refresh Credits
        Me.dsSMSPN.Clear()
        ' adapterSMSPN still holds the select command bound to sqlConn, which is open here, so the
        ' refill reads the updated Credits value.
        adapterSMSPN.Fill(dsSMSPN)

        Try
            Me.lblCredits.Text = dsSMSPN.Tables(0).Rows(Me.cboUser.SelectedIndex).Item(3).ToString
            ' Zeroing the count also resets the total-cost label through ValueChanged.
            Me.nudCreditsAdd.Value = 0
        Catch ex As Exception
            ErrorLogger("frmCredits_btnAdd_Click", Microsoft.VisualBasic.Err)
        End Try

        ' The connection stays open through the refill and is closed only here.
        sqlConn.Close()

    End Sub

End Class
