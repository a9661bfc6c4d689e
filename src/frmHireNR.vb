''' <summary>
''' Lets the user pick a rentable item for the hire record currently open in frmHire and add it as a
''' line. On load, DataTable1 is filled and then filled again with only rows of one status string.
''' Clicking a grid row copies its cells into the text boxes, and the mode combo then copies the
''' matching rent into TextBox8. Button1 validates the inputs and inserts a HireNR row keyed by
''' frmHire.BHTextBox. It then raises frmHire's running total in frmHire.TextBox8, refreshes
''' frmHire's HireNR grid and calls UpdateQueryZuJin, so frmHire's default instance must be open
''' with BHTextBox set.
''' </summary>
Public Class frmHireNR

    Private Sub frmHireNR_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.DataTable1TableAdapter.Fill(Me.DrabeDexDataSet1.DataTable1)
        ' This runs after the unfiltered Fill into the same table and passes a status string as
        ' the filter.
        Me.DataTable1TableAdapter.FillByStatus(Me.DrabeDexDataSet1.DataTable1, "待租")
    End Sub

    Private Sub ToolStripButton9_Click(sender As Object, e As EventArgs) Handles ToolStripButton9.Click
        Me.Close()
    End Sub

    Private Sub HWXX1DataGridView_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles HWXX1DataGridView.CellContentClick

    End Sub

    Private Sub HWXX1DataGridView_Click(sender As Object, e As EventArgs) Handles HWXX1DataGridView.Click
        ' CurrentRow is Nothing when the grid has no rows, and reading Cells would then throw.
        If HWXX1DataGridView.CurrentRow Is Nothing Then
            Return
        End If
        ' Cells are read by position, so reordering or removing grid columns silently changes
        ' which value lands in each box.
        BMTextBox.Text = HWXX1DataGridView.CurrentRow.Cells(2).Value.ToString
        MCTextBox.Text = HWXX1DataGridView.CurrentRow.Cells(4).Value.ToString
        TextBox1.Text = HWXX1DataGridView.CurrentRow.Cells(3).Value.ToString
        GuiGTextBox.Text = HWXX1DataGridView.CurrentRow.Cells(13).Value.ToString
        JLDWTextBox.Text = HWXX1DataGridView.CurrentRow.Cells(6).Value.ToString
        TextBox3.Text = HWXX1DataGridView.CurrentRow.Cells(7).Value.ToString
        TextBox2.Text = HWXX1DataGridView.CurrentRow.Cells(5).Value.ToString
        SLTextBox.Text = HWXX1DataGridView.CurrentRow.Cells(8).Value.ToString
        PriceTextBox.Text = HWXX1DataGridView.CurrentRow.Cells(9).Value.ToString
        TextBox6.Text = HWXX1DataGridView.CurrentRow.Cells(10).Value.ToString
        TextBox5.Text = HWXX1DataGridView.CurrentRow.Cells(11).Value.ToString
        DescriTextBox.Text = HWXX1DataGridView.CurrentRow.Cells(15).Value.ToString
        ' Reruns the mode handler so TextBox8 picks up the new row's rent for whatever mode is
        ' already selected.
        ComboBox1_TextChanged(sender, e)
    End Sub


    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Dim all As Decimal, ah As Decimal

        ' Checks run in order, and only the first failure shows a message, so nothing is saved
        ' until all of them pass.
        If BMTextBox.Text = "" Then
            MsgBox("叉车厂牌不能为空！", MsgBoxStyle.Exclamation, "提示 ")
        ElseIf MCTextBox.Text = "" Then
            MsgBox("叉车型号不能为空！", MsgBoxStyle.Exclamation, "提示 ")
        ElseIf SLTextBox.Text = "" Then
            MsgBox("押金不能为空", MsgBoxStyle.Exclamation, "提示 ")
        ElseIf Not IsNumeric(SLTextBox.Text) Then
            MsgBox("类型错误", MsgBoxStyle.Exclamation, "提示 ")
        ElseIf ComboBox1.Text = "" Then
            MsgBox("租赁模式不能为空", MsgBoxStyle.Exclamation, "提示 ")
            ComboBox1.Focus()
        ElseIf PriceTextBox.Text = "" Then
            MsgBox("租金不能为空", MsgBoxStyle.Exclamation, "提示 ")
        ElseIf Not IsNumeric(TextBox8.Text) Then
            MsgBox("类型错误", MsgBoxStyle.Exclamation, "提示 ")
            TextBox8.Focus()

        ElseIf Not IsNumeric(PriceTextBox.Text) Then
            MsgBox("类型错误", MsgBoxStyle.Exclamation, "提示 ")
        Else
            ' Both values pass through CSng before landing in Decimal variables, so they carry
            ' Single precision.
            ah = CSng(frmHire.TextBox8.Text)
            all = CSng(SLTextBox.Text) * CSng(TextBox8.Text)
            Try
                ' frmHire.BHTextBox supplies the key that ties the new line to the open hire
                ' record.
                Me.HireNRTableAdapter.InsertQuery(MCTextBox.Text, BMTextBox.Text, TextBox1.Text, TextBox2.Text, JLDWTextBox.Text, TextBox3.Text, SLTextBox.Text, TextBox8.Text, frmHire.BHTextBox.Text)
                ' Adds this line's amount to frmHire's previous total. For example, 500 plus 2000
                ' × 150 gives 300500, which is written back as text.
                frmHire.TextBox8.Text = CSng(all) + ah

                ' Refills frmHire's line grid so it shows the row just inserted.
                frmHire.HireNRTableAdapter.FillBYBH(frmHire.DrabeDexDataSet2.HireNR, frmHire.BHTextBox.Text)
                ' String operands are converted to numbers by late binding. For example, a deposit
                ' of "2000" and a rent of "150" for the chosen mode pass -300000.
                frmHire.HireTableAdapter.UpdateQueryZuJin(-(SLTextBox.Text * TextBox8.Text), frmHire.BHTextBox.Text)
                MsgBox("记录已经成功添加", MsgBoxStyle.Exclamation, "提示 ")
                Me.Close()
            Catch ex As System.Data.DBConcurrencyException
                MsgBox(ex.Message, MsgBoxStyle.Exclamation, "提示")
            Catch ex As System.Exception
                MsgBox(ex.Message, MsgBoxStyle.Exclamation, "提示")
            End Try
        End If

    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Me.Close()
    End Sub

    Private Sub HWXX1DataGridView_CellFormatting(sender As Object, e As DataGridViewCellFormattingEventArgs) Handles HWXX1DataGridView.CellFormatting
        ' Even row indexes get AntiqueWhite and odd ones PowderBlue, giving alternating bands that
        ' start from row 0.
        If e.RowIndex Mod 2 = 0 Then
            e.CellStyle.BackColor = Color.AntiqueWhite
        Else
            e.CellStyle.BackColor = Color.PowderBlue
        End If
    End Sub

    Private Sub frmHireNR_Closing(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles MyBase.Closing
        ' Closes the connection held by DataTable1TableAdapter whenever the form closes, whichever
        ' button or action closed it.
        Me.DataTable1TableAdapter.Connection.Close()
    End Sub

    Private Sub ComboBox1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox1.SelectedIndexChanged

    End Sub

    ''' <summary>
    ''' TextBox8 takes the chosen mode's rent when the mode changes and when another row is clicked.
    ''' </summary>
    Private Sub ComboBox1_TextChanged(sender As Object, e As EventArgs) Handles ComboBox1.TextChanged, ComboBox1.SelectedIndexChanged
        ' The three checks are independent, so any other combo text leaves TextBox8 unchanged.
        If ComboBox1.Text = "日租" Then
            TextBox8.Text = PriceTextBox.Text
        End If
        If ComboBox1.Text = "台班" Then
            TextBox8.Text = TextBox6.Text
        End If
        If ComboBox1.Text = "月租" Then
            TextBox8.Text = TextBox5.Text
        End If
    End Sub
End Class
