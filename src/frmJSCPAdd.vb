''' <summary>
''' Lets the user add a service line from a grid. On load it fills the service grid and generates a
''' number. When Button1 is confirmed, it writes three linked rows under that number: a CKD header,
''' a CKDNR line and a YS row. Customer values are read from the frmHYJS default instance. It then
''' refreshes that form's YS grid and closes.
''' </summary>
Public Class frmJSCPAdd
    Private Sub frmJSCPAdd_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.DataTable1TableAdapter.Fill(Me.DrabeDexDataSet5.DataTable1)
        ' The number is "CKD" plus the load time to the second, so two forms loaded within the
        ' same second get the same number.
        TextBox1.Text = "CKD" & Format(System.DateTime.Now, "yyyyMMddHHmmss")
    End Sub

    Private Sub ToolStripButton9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton9.Click
        Me.Close()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Close()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If Me.DataTable1DataGridView.RowCount = 0 Then
            MsgBox("服务内容为空。", MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        End If
        ' Column 1 of the selected row must be filled before anything is written.
        If Me.DataTable1DataGridView.CurrentRow.Cells(1).Value = "" Then
            MsgBox("请选择一项服务。", MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        End If
        If Not IsNumeric(Me.PriceTextBox.Text) Then
            MsgBox("服务价格为空。", MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        End If
        ' TextBox1's number links this header to the CKDNR and YS rows inserted next.
        Me.CKDTableAdapter.InsertQuery(TextBox1.Text, DateAndTime.Today, "零售出库", Me.CKTextBox.Text, "", My.Forms.frmHYJS.ComboBox1.Text, Me.CKTextBox.Text, "未审核", "")
        Me.CKDNRTableAdapter.InsertQuery(TextBox1.Text, Me.BHTextBox.Text, Me.CPMCTextBox.Text, Me.NumericUpDown1.Value, CDec(Me.PriceTextBox.Text), Me.GuiGTextBox.Text, Me.JLDWTextBox.Text, "")
        ' Amount is price × quantity × NumericUpDown2 / 10, so price 50, quantity 2 and
        ' NumericUpDown2 8 give 80; the factor 0.8 is stored separately.
        Me.YSTableAdapter.InsertQuery("", TextBox1.Text, My.Forms.frmHYJS.TextBox2.Text, Me.DataTable1DataGridView.CurrentRow.Cells(7).Value, Me.PriceTextBox.Text * Me.NumericUpDown1.Value * Me.NumericUpDown2.Value / 10, My.Forms.frmHYJS.ComboBox1.Text, DateAndTime.Today, Me.DataTable1DataGridView.CurrentRow.Cells(2).Value, 0, "", DateAndTime.Today, "未完成", "", Me.NumericUpDown2.Value / 10, Me.NumericUpDown1.Value)
        ' Reloads frmHYJS's YS table for the customer in its TextBox2, so the new row appears
        ' there.
        Call My.Forms.frmHYJS.YSTableAdapter.FillBy(My.Forms.frmHYJS.DrabeDexDataSet6.YS, My.Forms.frmHYJS.TextBox2.Text)
        Me.Close()
    End Sub

    ''' <summary>
    ''' NumericUpDown2 is read only when Button1 saves, so changing it does nothing here.
    ''' </summary>
    Private Sub NumericUpDown2_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDown2.ValueChanged

    End Sub

    Private Sub frmJSCPAdd_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles MyBase.Closing
        YSTableAdapter.Connection.Close()
        DataTable1TableAdapter.Connection.Close()
    End Sub
End Class
