''' <summary>
''' Maintains vehicle item records on a form: lookup lists are loaded into combo boxes, the records
''' are shown in DataGridView1 through DrabeDexDataSet1.DataTable1, and VehicleItemTableAdapter
''' inserts, updates and deletes single records. Choosing a value in ComboBox1 stores that vehicle
''' type's ID in Label25. When ComboBox1 loses focus, that ID narrows the names listed in ComboBox2.
''' Selecting or leaving ComboBox2 fills the specification boxes and stores the vehicle ID in
''' Label26, which the insert and update calls pass as their first argument. TextBox22 holds the key
''' of the current record for update and delete. The New and Edit toolbar buttons switch between two
''' pairs of save and cancel buttons.
''' </summary>
Public Class frmVehicle

    Private Sub frmVehicle_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Branches load into the second dataset, DrabeDexDataSet11, because BMComboBox takes its
        ' list from RShopBindingSource over that dataset and not DrabeDexDataSet1.
        Me.RShopTableAdapter.Fill(Me.DrabeDexDataSet11.RShop)
        ' Loads the grid's data and the second lookup table before Em builds the handler list,
        ' which is not data-bound.
        Me.SHUJUTableAdapter.Fill(Me.DrabeDexDataSet1.SHUJU)
        Me.DataTable1TableAdapter.Fill(Me.DrabeDexDataSet1.DataTable1)
        Em()
    End Sub
    ''' <summary>
    ''' Clears the list first, so calling this again rebuilds it instead of adding duplicate names.
    ''' </summary>
    Public Sub Em()
        JBRComboBox.Items.Clear()
        Dim DBCall As New eCommDBCall
        Dim sessionStaff As Collection = DBCall.ShowEmployee()
        For Each Employee As Employee In sessionStaff
            JBRComboBox.Items.Add(Employee.EmployeeName)
        Next
    End Sub
    ''' <summary>
    ''' Runs on every click of ComboBox5, so the type list is rebuilt from the database each time it
    ''' is opened.
    ''' </summary>
    Public Sub CCLXShow()
        ComboBox5.Items.Clear()
        Dim DBCall As New eCommDBCall
        Dim DataCall As Collection = DBCall.ShowCCLX()
        For Each CCLX As CCLX In DataCall
            ComboBox5.Items.Add(CCLX.MC)
        Next
    End Sub
    ''' <summary>
    ''' Runs on every click of ComboBox1, so the list always reflects the current vehicle types.
    ''' </summary>
    Public Sub CLLXShow()
        ComboBox1.Items.Clear()
        Dim DBCall As New eCommDBCall
        Dim DataCall As Collection = DBCall.ShowVeType()
        For Each VehicleType As VehicleType In DataCall
            ComboBox1.Items.Add(VehicleType.VehicleTypeName)
        Next
    End Sub
    ''' <summary>
    ''' Label25 is cleared first, so it stays empty when no type matches the name. When several
    ''' types match, the last one's ID is kept.
    ''' </summary>
    Public Sub CLLXShowByMC(ByVal sMC As String)
        Label25.Text = ""
        Dim DBCall As New eCommDBCall
        Dim DataCall As Collection = DBCall.ShowCLLXByMC(sMC)
        For Each VehicleType As VehicleType In DataCall
            Label25.Text = VehicleType.ID
        Next
    End Sub
    ''' <summary>
    ''' Label25's text reaches the Integer parameter through implicit conversion. Label26 ends up
    ''' holding the ID of the last vehicle listed, until CLIDShowByMC replaces it with the ID of the
    ''' name actually chosen.
    ''' </summary>
    Public Sub CLMCShowByLX(ByVal sCPLXID As Integer)
        ComboBox2.Items.Clear()
        Dim DBCall As New eCommDBCall
        Dim DataCall As Collection = DBCall.ShowCLMCByLX(sCPLXID)
        For Each Vehicle As Vehicle In DataCall
            ComboBox2.Items.Add(Vehicle.VehicleName)
            Label26.Text = Vehicle.ID
        Next
    End Sub
    ''' <summary>
    ''' Resolves the vehicle ID from its name into Label26. It stays empty when nothing matches, and
    ''' when several rows match, the last ID wins.
    ''' </summary>
    Public Sub CLIDShowByMC(ByVal sMC As String)
        Label26.Text = ""
        Dim DBCall As New eCommDBCall
        Dim DataCall As Collection = DBCall.ShowIDByMC(sMC)
        For Each Vehicle As Vehicle In DataCall
            Label26.Text = Vehicle.ID
        Next
    End Sub
    Private Sub DataGridView1_CellFormatting(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles DataGridView1.CellFormatting
        ' Even row indexes (0, 2, 4…) get one colour and odd ones the other, giving striped rows.
        If e.RowIndex Mod 2 = 0 Then
            e.CellStyle.BackColor = Color.AntiqueWhite
        Else
            e.CellStyle.BackColor = Color.PowderBlue
        End If
    End Sub
    Private Sub ToolStripButton9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton9.Click
        '关闭
        Me.Close()
    End Sub
    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged
        ' At this point ComboBox1.Text already holds the newly selected item, so the lookup uses
        ' the chosen type name.
        CLLXShowByMC(ComboBox1.Text)
    End Sub
    Private Sub ComboBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.Click
        CLLXShow()
    End Sub
    Private Sub ComboBox1_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.LostFocus
        If ComboBox1.Text <> "" Then
            ' Waiting until focus leaves means Label25 has been set by the selection handler. An
            ' empty ComboBox1 skips the reload.
            CLMCShowByLX(Label25.Text)
        End If

    End Sub
    Private Sub ComboBox2_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox2.LostFocus
        ' Runs whether the name was picked or typed, so Label26 follows whatever text ComboBox2
        ' holds when the user leaves it.
        CLIDShowByMC(ComboBox2.Text)
    End Sub
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        Dim sName As String = ComboBox3.Text
        ' Each click appends the current ComboBox3 text after two spaces, so repeated clicks add
        ' repeated entries.
        TextBox21.Text = TextBox21.Text + "  " + sName
    End Sub
    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        Dim sName As String = ComboBox4.Text
        TextBox20.Text = TextBox20.Text + "  " + sName
    End Sub
    ''' <summary>
    ''' Resets the entry fields for a new record. The status box gets its default text rather than
    ''' being left empty.
    ''' </summary>
    Private Sub QK()
        TextBox1.Text = ""
        TextBox2.Text = ""
        TextBox3.Text = ""
        TextBox4.Text = ""
        TextBox5.Text = ""
        TextBox6.Text = ""
        TextBox7.Text = ""
        TextBox8.Text = ""
        TextBox9.Text = ""
        TextBox10.Text = ""
        TextBox11.Text = ""
        TextBox12.Text = ""
        TextBox13.Text = ""
        TextBox14.Text = ""
        TextBox15.Text = ""
        TextBox16.Text = ""
        TextBox17.Text = ""
        TextBox18.Text = ""
        TextBox19.Text = ""
        TextBox20.Text = ""
        TextBox21.Text = ""
        TextBox22.Text = ""
        ComboBox1.Text = ""
        ComboBox2.Text = ""
        StatusTextBox.Text = "待租"
        JBRComboBox.Text = ""
        BMComboBox.Text = ""
        DescriTextBox.Text = ""
    End Sub
    Private Sub ToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton1.Click
        '新建
        QK()
        ' Shows the insert pair (Button1/Button2) and hides the update pair, so only one kind of
        ' save is reachable at a time.
        Button1.Visible = True
        Button2.Visible = True

        Button3.Visible = False
        Button4.Visible = False
        ' Both dates start at today for a new record, since QK does not touch the date pickers.
        DateOnDateTimePicker.Value = Today
        DateTimePicker1.Value = Today
        ComboBox2.Enabled = True
    End Sub
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        '保存
        If ComboBox1.Text = "" Then
            ' The checks run in form order, and the first empty required field gets focus and
            ' stops the save.
            MsgBox("叉车厂牌不能为空", vbExclamation + vbOKOnly, "提示 ")
            ComboBox1.Focus()
            Exit Sub
        End If
        If ComboBox2.Text = "" Then
            MsgBox("叉车类型不能为空", vbExclamation + vbOKOnly, "提示 ")
            ComboBox2.Focus()
            Exit Sub
        End If
        If ComboBox5.Text = "" Then
            MsgBox("叉车类型不能为空", vbExclamation + vbOKOnly, "提示 ")
            ComboBox5.Focus()
            Exit Sub
        End If
        If TextBox1.Text = "" Then
            MsgBox("自编号不能为空", vbExclamation + vbOKOnly, "提示 ")
            TextBox1.Focus()
            Exit Sub
        End If
        If JBRComboBox.Text = "" Then
            MsgBox("经办人不能为空", vbExclamation + vbOKOnly, "提示 ")
            JBRComboBox.Focus()
            Exit Sub
        End If
        If BMComboBox.Text = "" Then
            MsgBox("所属分部不能为空", vbExclamation + vbOKOnly, "提示 ")
            BMComboBox.Focus()
            Exit Sub
        End If
        Try
            ' The vehicle is passed as the ID in Label26, not the name in ComboBox2. The arguments
            ' are positional, so their order must match the parameters of InsertQuery exactly.
            VehicleItemTableAdapter.InsertQuery(Label26.Text, TextBox1.Text, DateOnDateTimePicker.Value, TextBox2.Text, StatusTextBox.Text, TextBox4.Text, TextBox3.Text, DescriTextBox.Text, BMComboBox.Text, JBRComboBox.Text, TextBox21.Text, TextBox16.Text, TextBox17.Text, DateTimePicker1.Value, TextBox7.Text, TextBox6.Text, TextBox10.Text, TextBox8.Text, TextBox9.Text, TextBox11.Text, TextBox5.Text, TextBox20.Text, TextBox18.Text, TextBox12.Text, TextBox13.Text, TextBox14.Text, TextBox15.Text, TextBox19.Text, ComboBox5.Text)

            ' Refilling DataTable1 makes the new row appear in the grid.
            Me.DataTable1TableAdapter.Fill(Me.DrabeDexDataSet1.DataTable1)
            MsgBox("记录已经成功添加", vbExclamation, "提示")
            ' Leaving insert mode happens only after a successful insert. If an exception occurs,
            ' the buttons stay visible so the user can correct the entry and retry.
            Button1.Visible = False
            Button2.Visible = False
            ComboBox2.Enabled = False
        Catch ex As System.Data.DBConcurrencyException
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "提示")
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "提示")
        End Try
    End Sub
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        '放弃
        Me.DataTable1TableAdapter.Fill(Me.DrabeDexDataSet1.DataTable1)
        Button1.Visible = False
        Button2.Visible = False
        ComboBox2.Enabled = False
    End Sub
    Private Sub ToolStripButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton2.Click
        '修改
        Button3.Visible = True
        Button4.Visible = True
        Button1.Visible = False
        Button2.Visible = False
        ComboBox2.Enabled = True
    End Sub
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        '保存
        CLIDShowByMC(ComboBox2.Text)
        If ComboBox1.Text = "" Then
            MsgBox("叉车厂牌不能为空", vbExclamation + vbOKOnly, "提示 ")
            ComboBox1.Focus()
            Exit Sub
        End If
        If ComboBox2.Text = "" Then
            MsgBox("叉车不能为空", vbExclamation + vbOKOnly, "提示 ")
            ComboBox2.Focus()
            Exit Sub
        End If
        If ComboBox5.Text = "" Then
            MsgBox("叉车类型不能为空", vbExclamation + vbOKOnly, "提示 ")
            ComboBox5.Focus()
            Exit Sub
        End If
        If TextBox1.Text = "" Then
            MsgBox("自编号不能为空", vbExclamation + vbOKOnly, "提示 ")
            TextBox1.Focus()
            Exit Sub
        End If
        If JBRComboBox.Text = "" Then
            MsgBox("经办人不能为空", vbExclamation + vbOKOnly, "提示 ")
            JBRComboBox.Focus()
            Exit Sub
        End If
        If BMComboBox.Text = "" Then
            MsgBox("所属分部不能为空", vbExclamation + vbOKOnly, "提示 ")
            BMComboBox.Focus()
            Exit Sub
        End If
        Try
            ' The arguments are in the same order as the insert, with TextBox22 added last to
            ' identify the record being changed.
            VehicleItemTableAdapter.UpdateQuery(Label26.Text, TextBox1.Text, DateOnDateTimePicker.Value, TextBox2.Text, StatusTextBox.Text, TextBox4.Text, TextBox3.Text, DescriTextBox.Text, BMComboBox.Text, JBRComboBox.Text, TextBox21.Text, TextBox16.Text, TextBox17.Text, DateTimePicker1.Value, TextBox7.Text, TextBox6.Text, TextBox10.Text, TextBox8.Text, TextBox9.Text, TextBox11.Text, TextBox5.Text, TextBox20.Text, TextBox18.Text, TextBox12.Text, TextBox13.Text, TextBox14.Text, TextBox15.Text, TextBox19.Text, ComboBox5.Text, TextBox22.Text)
            Me.DataTable1TableAdapter.Fill(Me.DrabeDexDataSet1.DataTable1)
            MsgBox("记录已经成功修改", vbExclamation, "提示")
            Button3.Visible = False
            Button4.Visible = False
            ComboBox2.Enabled = False
        Catch ex As System.Data.DBConcurrencyException
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "提示")
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "提示")
        End Try
    End Sub
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        '放弃
        Me.DataTable1TableAdapter.Fill(Me.DrabeDexDataSet1.DataTable1)
        ComboBox2.Enabled = False
        Button3.Visible = False
        Button4.Visible = False
    End Sub
    Private Sub ToolStripButton8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton8.Click
        '删除
        Dim ret
        ' TextBox22 is the record key. An empty key stops the delete before the confirmation
        ' prompt.
        If TextBox22.Text = "" Then
            MsgBox("内容为空！删除无法进行。", vbExclamation + vbOKOnly, "提示 ")
            Exit Sub
        Else
            ' vbDefaultButton2 makes No the default choice, so pressing Enter does not delete.
            ret = MsgBox("您是否确定要删除该项记录", MsgBoxStyle.Critical + vbYesNo + vbDefaultButton2, "提示")
            If ret = vbYes Then
                ' The key text is converted with CInt before the delete, and the grid is refilled
                ' afterwards so the removed row disappears.
                VehicleItemTableAdapter.DeleteQuery(CInt(TextBox22.Text))
                Me.DataTable1TableAdapter.Fill(DrabeDexDataSet1.DataTable1)
                MsgBox("记录已经成功删除", vbExclamation, "提示")
            End If
        End If
    End Sub
    Private Sub ToolStripButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton3.Click
        '报表
        DgVprint1.Alignment = StringAlignment.Center
        DgVprint1.MainTitle = "叉车明细表"
        DgVprint1.PrintType = VBprinter.DGVprint.mytype.DateGridView
        DgVprint1.Print(DataGridView1, False)
    End Sub
    Private Sub frmVehicle_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.Closing
        ' Closes the connection of each of the four table adapters the form uses.
        VehicleItemTableAdapter.Connection.Close()
        RShopTableAdapter.Connection.Close()
        SHUJUTableAdapter.Connection.Close()
        DataTable1TableAdapter.Connection.Close()
    End Sub
    Private Sub ComboBox5_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox5.SelectedIndexChanged
    End Sub
    Private Sub ComboBox5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox5.Click
        ' Reloads the type list on each click.
        CCLXShow()
    End Sub

    Private Sub ToolStripButton5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton5.Click
        '查询
        If ToolStripComboBox1.Text = "显示全部" Then
            Me.DataTable1TableAdapter.Fill(Me.DrabeDexDataSet1.DataTable1)

        End If
        If ToolStripComboBox1.Text = "自编号" Then
            ' For every filtered mode, an empty search text runs no query and leaves the grid
            ' unchanged.
            If ToolStripTextBox1.Text <> "" Then
                Me.DataTable1TableAdapter.FillBySN(Me.DrabeDexDataSet1.DataTable1, ToolStripTextBox1.Text)
            End If
        End If
        If ToolStripComboBox1.Text = "厂牌" Then
            If ToolStripTextBox1.Text <> "" Then
                Me.DataTable1TableAdapter.FillByCP(Me.DrabeDexDataSet1.DataTable1, ToolStripTextBox1.Text)
            End If
        End If
        If ToolStripComboBox1.Text = "状态" Then
            If ToolStripTextBox1.Text <> "" Then
                Me.DataTable1TableAdapter.FillByStatus(Me.DrabeDexDataSet1.DataTable1, ToolStripTextBox1.Text)
            End If
        End If
        If ToolStripComboBox1.Text = "叉车类型" Then
            If ToolStripTextBox1.Text <> "" Then
                Me.DataTable1TableAdapter.FillByXH(Me.DrabeDexDataSet1.DataTable1, ToolStripTextBox1.Text)
            End If
        End If
        If ToolStripComboBox1.Text = "所属网点" Then
            If ToolStripTextBox1.Text <> "" Then
                Me.DataTable1TableAdapter.FillByRshop(Me.DrabeDexDataSet1.DataTable1, ToolStripTextBox1.Text)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Copies the specification fields of the vehicle whose name matches ComboBox2 into the text
    ''' boxes. When several match, the last one's values remain.
    ''' </summary>
    Private Sub ComboBox2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox2.SelectedIndexChanged
        Dim DBCall As New eCommDBCall
        Dim DataCall As Collection
        Dim Data As Vehicle
        DataCall = DBCall.ShowVeByVeName(ComboBox2.Text)
        For Each Data In DataCall
            TextBox6.Text = Data.ZiZhong
            TextBox7.Text = Data.ZWS
            TextBox8.Text = Data.ZWBJ
            TextBox4.Text = Data.MoID
            TextBox5.Text = Data.QDFS
            TextBox9.Text = Data.CSZG
            TextBox10.Text = Data.QiSGD
            TextBox11.Text = Data.ZongKuan
            TextBox12.Text = Data.QL
            ' The type combo box is also set from the vehicle, so it follows the chosen model
            ' without being picked by hand.
            ComboBox5.Text = Data.CCLX
            TextBox13.Text = Data.HL

        Next
    End Sub

    Private Sub ToolStripButton4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton4.Click
        '导出

    End Sub


End Class
