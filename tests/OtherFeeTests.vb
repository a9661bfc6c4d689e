''' <summary>Other fees, frmOtherFee, opened from the start window's 其它费用 button.</summary>
Public Class OtherFeeTests

    Private Shared Function Open(ByVal main As frmMain) As frmOtherFee
        ' Button2 on the start window opens the fee screen.
        main.Button2.PerformClick()
        Return UI.Screen(Of frmOtherFee)()
    End Function

    ''' <summary>新建, then the fields a user fills: fee name, forklift, handler, amount.</summary>
    Private Shared Function NewSlip(ByVal f As frmOtherFee, ByVal sn As String, ByVal fee As String) As String
        ' ToolStripButton1 starts a new slip and fills BHTextBox with a generated number. UI.Pick
        ' sets each combo to -1 before the wanted index, so the selection change fires even if
        ' that item was already selected.
        f.ToolStripButton1.PerformClick()
        UI.Pick(f.RepairShopNameComboBox, "验车费")
        UI.Pick(f.SNComboBox, sn)
        UI.Pick(f.EmployeeNameComboBox, "王强")
        f.FeeFixTextBox.Text = fee
        f.DescrTextBox.Text = "年检"
        ' The generated slip number is returned so callers can find the saved rows by it.
        Return f.BHTextBox.Text
    End Function

    Private Shared Sub Find(ByVal f As frmOtherFee, ByVal sn As String)
        ' The query option 自编号 with the serial as value, run by ToolStripButton5, leaves only that
        ' forklift's fees loaded.
        f.ToolStripComboBox1.Text = "自编号"
        f.ToolStripTextBox1.Text = sn
        f.ToolStripButton5.PerformClick()
    End Sub

    <Fact>
    Public Sub Open_lists_the_fees()
        UI.Run(Sub(main)
                   Dim f = Open(main)
                   ' Both OtherFee and YZHS are loaded whole on open, so each row count equals the
                   ' database count.
                   Assert.Equal(CInt(Db.Scalar("SELECT COUNT(*) FROM OtherFee")), f.DrabeDexDataSet1.OtherFee.Rows.Count)
                   Assert.Equal(CInt(Db.Scalar("SELECT COUNT(*) FROM YZHS")), f.DrabeDexDataSet1.YZHS.Rows.Count)
               End Sub)
    End Sub

    <Fact>
    Public Sub New_and_save_writes_the_slip_and_its_ledger_row_under_one_number()
        Dim sn = Fleet.Add("待租")
        UI.Run(Sub(main)
                   Dim f = Open(main)
                   f.ToolStripButton1.PerformClick()
                   ' 新建 fills the pick lists. The forklift just added must be among the serials,
                   ' and the handler list holds exactly these three names in this order.
                   Assert.Contains(sn, f.SNComboBox.Items.Cast(Of Object)().Select(Function(o) CStr(o)))
                   Assert.Equal({"张伟", "李娜", "王强"}, f.EmployeeNameComboBox.Items.Cast(Of Object)())
                   ' The generated number starts with OTFD followed by the current year.
                   Assert.StartsWith("OTFD" & Now.Year, f.BHTextBox.Text)
                   Dim bh = NewSlip(f, sn, "350")
                   f.Button1.PerformClick()
                   Assert.Equal({"记录已经成功添加"}, UI.Messages)
                   ' Single fails if the save wrote no slip, or more than one, under this number
                   ' and forklift.
                   Dim slip = Db.Table("SELECT * FROM OtherFee WHERE BH = @p0 AND VehicleItemID = @p1", bh, sn).Rows.Cast(Of DataRow)().Single()
                   Assert.Equal("验车费", CStr(slip("OtherFeeName")))
                   Assert.Equal(sn, CStr(slip("VehicleItemID")))
                   Assert.Equal("王强", CStr(slip("EmployeeName")))
                   Assert.Equal(350D, CDec(slip("Fee")))
                   ' Only the date part of DatePut is compared, so the stored time of day does not
                   ' matter.
                   Assert.Equal(Today, CDate(slip("DatePut")).Date)
                   ' The same number keys a YZHS row for the forklift. The fee lands in QTF, while
                   ' WXF, BYF, LTF, YSF and ZJF sum to zero.
                   Dim ledger = Db.Table("SELECT * FROM YZHS WHERE BH = @p0 AND VehicleItemID = @p1", bh, sn).Rows.Cast(Of DataRow)().Single()
                   Assert.Equal(sn, CStr(ledger("VehicleItemID")))
                   Assert.Equal(350D, CDec(ledger("QTF")))
                   Assert.Equal(0D, CDec(ledger("WXF")) + CDec(ledger("BYF")) + CDec(ledger("LTF")) + CDec(ledger("YSF")) + CDec(ledger("ZJF")))
                   Assert.Contains(bh, f.DrabeDexDataSet1.OtherFee.Rows.Cast(Of DataRow)().Select(Function(r) CStr(r("BH"))))
                   ' After a successful save Button1 is hidden again.
                   Assert.False(f.Button1.Visible)
               End Sub)
    End Sub

    <Fact>
    Public Sub New_then_cancel_writes_nothing()
        Dim sn = Fleet.Add("待租")
        UI.Run(Sub(main)
                   Dim f = Open(main)
                   NewSlip(f, sn, "80")
                   ' Button2 drops the new slip: no row is written for the forklift, and Button2
                   ' itself is hidden.
                   f.Button2.PerformClick()
                   Assert.Null(Db.Scalar("SELECT OtherFeeID FROM OtherFee WHERE VehicleItemID = @p0", sn))
                   Assert.False(f.Button2.Visible)
               End Sub)
    End Sub

    <Fact>
    Public Sub Save_checks_the_fields_in_order()
        Dim sn = Fleet.Add("待租")
        UI.Run(Sub(main)
                   Dim f = Open(main)
                   f.ToolStripButton1.PerformClick()
                   Dim bh = f.BHTextBox.Text
                   ' The generated number is cleared so the first press hits the number check. It
                   ' is then put back so the next press reaches the fee-name check.
                   f.BHTextBox.Text = ""
                   f.Button1.PerformClick()
                   f.BHTextBox.Text = bh
                   f.Button1.PerformClick()
                   UI.Pick(f.RepairShopNameComboBox, "喷漆费")
                   f.Button1.PerformClick()
                   UI.Pick(f.SNComboBox, sn)
                   f.Button1.PerformClick()
                   UI.Pick(f.EmployeeNameComboBox, "王强")
                   ' A non-numeric fee passes the four field checks. The fifth message comes from
                   ' the failed save, and its text is not fixed here.
                   f.FeeFixTextBox.Text = "八十"
                   f.Button1.PerformClick()
                   Assert.Equal({"费用单编号不能为空", "费用名称不能为空", "自编号不能为空", "经办人不能为空"}, UI.Messages.Take(4))
                   Assert.Equal(5, UI.Messages.Count)
                   ' Button1 stays visible after a failed save, so the entry can be corrected and
                   ' saved again.
                   Assert.True(f.Button1.Visible)
                   Assert.Null(Db.Scalar("SELECT OtherFeeID FROM OtherFee WHERE VehicleItemID = @p0", sn))
               End Sub)
    End Sub

    <Fact>
    Public Sub Edit_and_save_changes_the_slip_and_its_ledger_row()
        Dim sn = Fleet.Add("待租")
        ' bh is set in the first Run and read in the second, so it is declared outside both.
        Dim bh As String = Nothing
        UI.Run(Sub(main)
                   Dim f = Open(main)
                   bh = NewSlip(f, sn, "120")
                   f.Button1.PerformClick()
               End Sub)
        ' The id is read between the two runs, after the first run has saved the slip and closed
        ' every screen.
        Dim id = CInt(Db.Scalar("SELECT OtherFeeID FROM OtherFee WHERE VehicleItemID = @p0", sn))
        UI.Run(Sub(main)
                   Dim f = Open(main)
                   Find(f, sn)
                   ' Find makes the slip current, which FixIDTextBox shows by holding its id.
                   Assert.Equal(CStr(id), f.FixIDTextBox.Text)
                   ' ToolStripButton2 starts the edit, and Button4 saves it.
                   f.ToolStripButton2.PerformClick()
                   f.FeeFixTextBox.Text = "260"
                   UI.Pick(f.RepairShopNameComboBox, "喷漆费")
                   f.Button4.PerformClick()
                   Assert.Equal({"记录已经成功修改"}, UI.Messages)
                   Dim slip = Db.Table("SELECT * FROM OtherFee WHERE OtherFeeID = @p0", id).Rows(0)
                   Assert.Equal(260D, CDec(slip("Fee")))
                   Assert.Equal("喷漆费", CStr(slip("OtherFeeName")))
                   ' The edit also rewrites the ledger row under the same number, so QTF follows
                   ' the new fee of 260.
                   Assert.Equal(260D, CDec(Db.Scalar("SELECT QTF FROM YZHS WHERE BH = @p0 AND VehicleItemID = @p1", bh, sn)))
                   Assert.False(f.Button4.Visible)
                   f.ToolStripButton2.PerformClick()
                   f.FeeFixTextBox.Text = "九百"
                   ' With a non-numeric fee the update fails. That adds one message, and Button4
                   ' stays shown.
                   f.Button4.PerformClick()
                   Assert.Equal(2, UI.Messages.Count)
                   Assert.True(f.Button4.Visible)
                   f.FeeFixTextBox.Text = "999"
                   ' Button3 drops the edit, so the stored fee stays 260 although 999 was typed.
                   f.Button3.PerformClick()
                   Assert.Equal(260D, CDec(Db.Scalar("SELECT Fee FROM OtherFee WHERE OtherFeeID = @p0", id)))
               End Sub)
    End Sub

    <Fact>
    Public Sub Query_by_serial_number_lists_only_its_fees()
        Dim sn = Fleet.Add("待租")
        UI.Run(Sub(main)
                   Dim f = Open(main)
                   NewSlip(f, sn, "50")
                   f.Button1.PerformClick()
                   ' A second slip for the same forklift; 新建 gives it its own number.
                   NewSlip(f, sn, "60")
                   f.Button1.PerformClick()
                   Find(f, sn)
                   ' Only this forklift's two fees are listed. OrderBy makes the check independent
                   ' of the order the rows load in.
                   Assert.Equal({50D, 60D}, f.DrabeDexDataSet1.OtherFee.Rows.Cast(Of DataRow)().Select(Function(r) CDec(r("Fee"))).OrderBy(Function(x) x))
                   ' 显示全部 brings back every fee.
                   f.ToolStripComboBox1.Text = "显示全部"
                   f.ToolStripButton5.PerformClick()
                   Assert.Equal(CInt(Db.Scalar("SELECT COUNT(*) FROM OtherFee")), f.DrabeDexDataSet1.OtherFee.Rows.Count)
               End Sub)
    End Sub

    <Fact>
    Public Sub Report_prints_the_fees_under_their_title()
        Dim sn = Fleet.Add("待租")
        ' since is taken a second before the run, so it precedes the print the run makes.
        Dim since = Now.AddSeconds(-1)
        UI.Run(Sub(main)
                   Dim f = Open(main)
                   NewSlip(f, sn, "75")
                   f.Button1.PerformClick()
                   Find(f, sn)
                   ' The report is printed from TabPage2, after messages are pumped so the tab
                   ' switch has completed.
                   f.TabControl1.SelectedTab = f.TabPage2
                   Application.DoEvents()
                   f.ToolStripButton3.PerformClick()
               End Sub)
        Dim text = Fleet.PrintedAfter(since)
        Assert.Contains("其它费用明细表", text)
        Assert.Contains(sn, text)
    End Sub
End Class
