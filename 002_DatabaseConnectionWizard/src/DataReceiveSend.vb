Partial Public Class DataReceiveSend

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub

    Private Sub btnBack_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBack.Click
        ' Clears this step's choices before returning, so the earlier step starts without stale
        ' values.
        RefreshData()
        Me.Hide()
        Dim d As New SelectDataColumns
        d.ShowDialog()
        Me.Close()
    End Sub

    ''' <summary>
    ''' All seven controls get the same items in the same order, so a SelectedIndex from any of them
    ''' indexes SelectedColumnList and SelectedColumnType directly.
    ''' </summary>
    Private Sub DataReceiveSend_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim x As Integer
        For x = 0 To DataConn.SelectedColumnList.Count - 1
            lstPhone.Items.Add(DataConn.SelectedColumnList.Item(x))
            lstReceive.Items.Add(DataConn.SelectedColumnList.Item(x))
            lstSend.Items.Add(DataConn.SelectedColumnList.Item(x))
            cboCombo1.Items.Add(DataConn.SelectedColumnList.Item(x))
            cboCombo2.Items.Add(DataConn.SelectedColumnList.Item(x))
            cboCombo3.Items.Add(DataConn.SelectedColumnList.Item(x))
            cboCombo4.Items.Add(DataConn.SelectedColumnList.Item(x))
        Next
    End Sub

    Private Sub lstPhone_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lstPhone.DoubleClick
        If lstPhone.SelectedIndex < 0 Then Exit Sub
        txtPhone.Text = DataConn.SelectedColumnList.Item(lstPhone.SelectedIndex).ToString
        DataConn.Phone = txtPhone.Text
    End Sub

    Private Sub lstReceive_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lstReceive.DoubleClick
        If lstReceive.SelectedIndex < 0 Then Exit Sub
        ' An empty txtReceive is what marks the first column, so it must only be cleared together
        ' with DataConn.Receive, as RefreshData does.
        If txtReceive.Text = "" Then
            'If the receive textbox is empty
            txtReceive.Text += DataConn.SelectedColumnList.Item(lstReceive.SelectedIndex).ToString
            ' SelectedColumnType is read at the same index as SelectedColumnList, so both must
            ' stay in the order Load added them. Non-string columns are wrapped in STR() so that +
            ' joins strings.
            If DataConn.SelectedColumnType.Item(lstReceive.SelectedIndex).ToString = "System.String" Then
                'Then append the selected column to the receive string
                DataConn.Receive += lstReceive.SelectedItem.ToString
            Else
                'Else append the selected column and then STR() it in to the receive string
                DataConn.Receive += "STR(" + lstReceive.SelectedItem.ToString + ")"
            End If
        Else
            'If the receive textbox is not empty then add the seperator
            txtReceive.Text += txtDelimiter.Text + DataConn.SelectedColumnList.Item(lstReceive.SelectedIndex).ToString
            ' The delimiter goes in as a quoted literal with each ' doubled, so a quote inside it
            ' cannot end the literal. With String column Name, numeric Id and delimiter "-",
            ' Receive becomes "Name + '-' + STR(Id)" while txtReceive shows "Name-Id".
            If DataConn.SelectedColumnType.Item(lstReceive.SelectedIndex).ToString = "System.String" Then
                'Then append the seperator and the selected column to the receive string
                DataConn.Receive += " + '" + txtDelimiter.Text.Replace("'", "''") + "' + " + lstReceive.SelectedItem.ToString
            Else
                'Then append the seperator and the selected column and then STR() it in to the receive string
                DataConn.Receive += " + '" + txtDelimiter.Text.Replace("'", "''") + "' + STR(" + lstReceive.SelectedItem.ToString + ")"
            End If
        End If
    End Sub

    Private Sub lstSend_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lstSend.DoubleClick
        If lstSend.SelectedIndex < 0 Then Exit Sub
        If txtSend.Text = "" Then
            'If the send textbox is empty
            txtSend.Text += DataConn.SelectedColumnList.Item(lstSend.SelectedIndex).ToString
            If DataConn.SelectedColumnType.Item(lstSend.SelectedIndex).ToString = "System.String" Then
                'Then append the selected column to the send string
                DataConn.Send += lstSend.SelectedItem.ToString
            Else
                'Else append the selected column and then STR() it in to the send string
                DataConn.Send += "STR(" + lstSend.SelectedItem.ToString + ")"
            End If
        Else
            'If the send textbox is not empty then add the seperator
            txtSend.Text += txtDelimiter.Text + DataConn.SelectedColumnList.Item(lstSend.SelectedIndex).ToString
            ' Built the same way as the receive expression: the delimiter is a quoted literal with
            ' ' doubled, and non-string columns go through STR().
            If DataConn.SelectedColumnType.Item(lstSend.SelectedIndex).ToString = "System.String" Then
                'Then append the seperator and the selected column to the send string
                DataConn.Send += " + '" + txtDelimiter.Text.Replace("'", "''") + "' + " + lstSend.SelectedItem.ToString
            Else
                'Then append the seperator and the selected column and then STR() it in to the send string
                DataConn.Send += " + '" + txtDelimiter.Text.Replace("'", "''") + "' + STR(" + lstSend.SelectedItem.ToString + ")"
            End If
        End If
    End Sub

    Private Sub btnNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNext.Click
        ' Repeats the TextChanged rule so Next does nothing until phone, receive and send are all
        ' set.
        If DataConn.Phone = "" Or DataConn.Receive = "" Or DataConn.Send = "" Then Exit Sub
        ' Only the join conditions chosen on this visit are passed on.
        DataConn.InnerJoinList.Clear()

        Dim x As Integer
        ' Builds a comma-separated list, e.g. tables A and B give "A,B". It appends to whatever
        ' Tables already holds, and only RefreshData empties it.
        For x = 0 To DataConn.DatatableList.Count - 1
            If x < DataConn.DatatableList.Count - 1 Then
                DataConn.Tables += DataConn.DatatableList.Item(x) & ","
            Else
                DataConn.Tables += DataConn.DatatableList.Item(x)
            End If
        Next

        ' A join is added only when its box is checked and both columns are picked. It is stored
        ' as "left = right".
        If CheckBox1.Checked = True And Not cboCombo1.Text = "" And Not cboCombo2.Text = "" Then DataConn.InnerJoinList.Add(cboCombo1.Text & " = " & cboCombo2.Text)
        If CheckBox2.Checked = True And Not cboCombo3.Text = "" And Not cboCombo4.Text = "" Then DataConn.InnerJoinList.Add(cboCombo3.Text & " = " & cboCombo4.Text)
        ' ShowDialog blocks until the next step closes, and only then does this form close.
        Me.Hide()
        Dim d As New CheckDatabase
        d.ShowDialog()
        Me.Close()
    End Sub

    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged
        cboCombo1.Enabled = CheckBox1.Checked
        cboCombo2.Enabled = CheckBox1.Checked
    End Sub

    Private Sub btnDefault_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDefault.Click
        DataConn.WritteRegistryDataDefault()
        Me.Close()
    End Sub

    Private Sub btnRefresh_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRefresh.Click
        RefreshData()
    End Sub

    Private Sub RefreshData()
        DataConn.InnerJoinList.Clear()
        DataConn.Phone = ""
        DataConn.Receive = ""
        DataConn.Send = ""
        DataConn.Tables = ""

        ' Unchecking raises CheckedChanged, which disables the first pair of join combos.
        CheckBox1.Checked = False
        ' Clearing these boxes raises TextChanged, which disables Next.
        txtPhone.Text = ""
        txtReceive.Text = ""
        txtSend.Text = ""
    End Sub

    ''' <summary>
    ''' Next is enabled only while all three boxes are non-empty. The receive and send handlers use
    ''' the same test.
    ''' </summary>
    Private Sub txtPhone_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtPhone.TextChanged
        If txtPhone.Text.Length = 0 Or txtReceive.Text.Length = 0 Or txtSend.Text.Length = 0 Then
            btnNext.Enabled = False
        Else
            btnNext.Enabled = True
        End If
    End Sub

    Private Sub txtReceive_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtReceive.TextChanged
        If txtPhone.Text.Length = 0 Or txtReceive.Text.Length = 0 Or txtSend.Text.Length = 0 Then
            btnNext.Enabled = False
        Else
            btnNext.Enabled = True
        End If
    End Sub

    Private Sub txtSend_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtSend.TextChanged
        If txtPhone.Text.Length = 0 Or txtReceive.Text.Length = 0 Or txtSend.Text.Length = 0 Then
            btnNext.Enabled = False
        Else
            btnNext.Enabled = True
        End If
    End Sub

    Private Sub CheckBox2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox2.CheckedChanged
        cboCombo3.Enabled = CheckBox2.Checked
        cboCombo4.Enabled = CheckBox2.Checked
    End Sub
End Class
