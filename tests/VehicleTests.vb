''' <summary>The fleet register, frmVehicle, opened from the start window's 叉车信息 button.</summary>
Public Class VehicleTests

    Private Shared Function Open(ByVal main As frmMain) As frmVehicle
        ' Button1 on the start window opens the fleet register.
        main.Button1.PerformClick()
        Return UI.Screen(Of frmVehicle)()
    End Function

    Private Shared Function GridSerials(ByVal f As frmVehicle) As List(Of String)
        ' The grid is read after switching to TabPage2 and pumping messages. The serial number
        ' sits in column 3.
        f.TabControl1.SelectedTab = f.TabPage2
        Application.DoEvents()
        Return f.DataGridView1.Rows.Cast(Of DataGridViewRow)().Select(Function(r) CStr(r.Cells(3).Value)).ToList()
    End Function

    <Fact>
    Public Sub Open_lists_the_register_and_the_pick_lists()
        Dim sn = Fleet.Add("待租")
        UI.Run(Sub(main)
                   Dim f = Open(main)
                   ' The count joins VehicleItem to Vehicle, so only forklifts that have a Vehicle
                   ' row are expected in the data set.
                   Dim count = CInt(Db.Scalar("SELECT COUNT(*) FROM VehicleItem INNER JOIN Vehicle ON Vehicle.VehicleID = VehicleItem.VehicleID"))
                   Assert.Equal(count, f.DrabeDexDataSet1.DataTable1.Rows.Count)
                   Assert.Contains(sn, GridSerials(f))
                   ' Branches, attachments and handlers are each listed in exactly this order.
                   ' GetItemText reads the shown text of bound items.
                   Assert.Equal({"总部", "城东网点", "城西网点"}, f.BMComboBox.Items.Cast(Of Object)().Select(Function(o) f.BMComboBox.GetItemText(o)))
                   Assert.Equal({"侧移器", "纸卷夹", "软包夹"}, f.ComboBox4.Items.Cast(Of Object)().Select(Function(o) f.ComboBox4.GetItemText(o)))
                   Assert.Equal({"张伟", "李娜", "王强"}, f.JBRComboBox.Items.Cast(Of Object)())
               End Sub)
    End Sub

    <Fact>
    Public Sub New_and_save_adds_the_forklift_picked_by_brand_and_model()
        Dim sn = Db.NewKey("SN")
        UI.Run(Sub(main)
                   Dim f = Open(main)
                   f.ToolStripButton1.PerformClick()
                   ' A new forklift starts in status 待租.
                   Assert.Equal("待租", f.StatusTextBox.Text)
                   ' Raising OnClick on ComboBox1 fills the brand list.
                   UI.Raise(f.ComboBox1, "OnClick")
                   Assert.Equal({"合力", "杭叉", "丰田"}, f.ComboBox1.Items.Cast(Of Object)())
                   UI.Pick(f.ComboBox1, "杭叉")
                   ' Each brand pick puts its id in Label25: 杭叉 gives 2 and 合力 gives 1. Picking 合力
                   ' back checks that the id follows every change.
                   Assert.Equal("2", f.Label25.Text)
                   UI.Pick(f.ComboBox1, "合力")
                   Assert.Equal("1", f.Label25.Text)
                   ' Leaving the brand box fills ComboBox2 with that brand's models.
                   UI.Raise(f.ComboBox1, "OnLostFocus")
                   Assert.Equal({"CPD15", "CPCD30"}, f.ComboBox2.Items.Cast(Of Object)())
                   ' Picking a model fills TextBox6, TextBox7, TextBox5 and ComboBox5 from that
                   ' model's data.
                   UI.Pick(f.ComboBox2, "CPCD30")
                   Assert.Equal("4300", f.TextBox6.Text)
                   Assert.Equal("3000", f.TextBox7.Text)
                   Assert.Equal("柴油", f.TextBox5.Text)
                   Assert.Equal("内燃平衡重", f.ComboBox5.Text)
                   ' Leaving the model box puts the model's id, 2, in Label26. That id is the
                   ' VehicleID saved below.
                   UI.Raise(f.ComboBox2, "OnLostFocus")
                   Assert.Equal("2", f.Label26.Text)
                   UI.Raise(f.ComboBox5, "OnClick")
                   Assert.Equal(3, f.ComboBox5.Items.Count)
                   f.TextBox1.Text = sn
                   f.TextBox2.Text = "68000"
                   f.TextBox16.Text = "12"
                   f.TextBox17.Text = "500"
                   UI.Pick(f.ComboBox3, "充电机")
                   ' Button5 and Button6 append the picked item to BeiJian and SHUJU. The stored
                   ' text starts with two spaces, as the asserts show.
                   f.Button5.PerformClick()
                   UI.Pick(f.ComboBox4, "侧移器")
                   f.Button6.PerformClick()
                   UI.Pick(f.JBRComboBox, "李娜")
                   UI.Pick(f.BMComboBox, "城东网点")
                   f.Button1.PerformClick()
                   Assert.Equal({"记录已经成功添加"}, UI.Messages)
                   Dim row = Db.Table("SELECT * FROM VehicleItem WHERE SerialNumber = @p0", sn).Rows(0)
                   ' VehicleID 2 is the id Label26 showed for CPCD30.
                   Assert.Equal(2, CInt(row("VehicleID")))
                   Assert.Equal("待租", CStr(row("Status")))
                   Assert.Equal("李娜", CStr(row("EmployeeName")))
                   Assert.Equal("城东网点", CStr(row("RShopName")))
                   Assert.Equal(68000D, CDec(row("PurchasePrice")))
                   Assert.Equal(12.0, CDbl(row("BS")))
                   Assert.Equal("  充电机", CStr(row("BeiJian")))
                   Assert.Equal("  侧移器", CStr(row("SHUJU")))
                   Assert.Equal("内燃平衡重", CStr(row("CCLX")))
                   Assert.Contains(sn, GridSerials(f))
                   Assert.False(f.Button1.Visible)
               End Sub)
    End Sub

    <Fact>
    Public Sub New_then_cancel_writes_nothing_and_refills()
        Dim sn = Db.NewKey("SN")
        UI.Run(Sub(main)
                   Dim f = Open(main)
                   f.ToolStripButton1.PerformClick()
                   f.TextBox1.Text = sn
                   ' Button2 drops the entry: the serial is never written, and the data set is
                   ' refilled with every VehicleItem row.
                   f.Button2.PerformClick()
                   Assert.False(f.Button1.Visible)
                   Assert.Null(Db.Scalar("SELECT VehicleItemID FROM VehicleItem WHERE SerialNumber = @p0", sn))
                   Assert.Equal(CInt(Db.Scalar("SELECT COUNT(*) FROM VehicleItem")), f.DrabeDexDataSet1.DataTable1.Rows.Count)
               End Sub)
    End Sub

    <Fact>
    Public Sub Save_checks_the_fields_in_order()
        UI.Run(Sub(main)
                   Dim f = Open(main)
                   f.ToolStripButton1.PerformClick()
                   ' The type is cleared so that the type check can fail.
                   f.ComboBox5.Text = ""
                   ' Each control in fill gets the matching value from values before the next
                   ' press.
                   Dim fill As Control() = {f.ComboBox2, f.ComboBox5, f.TextBox1, f.JBRComboBox}
                   Dim values = {"CPD15", "电动平衡重", "X", "张伟"}
                   f.Button1.PerformClick()
                   UI.Raise(f.ComboBox1, "OnClick")
                   ' The first press stops at the brand; picking 合力 lets the next press reach the
                   ' type check.
                   UI.Pick(f.ComboBox1, "合力")
                   f.Button1.PerformClick()
                   For i As Integer = 0 To fill.Length - 1
                       fill(i).Text = values(i)
                       ' ComboBox5 is cleared again after the model is set, so the next press
                       ' still stops at the type check.
                       If i = 0 Then f.ComboBox5.Text = ""
                       f.Button1.PerformClick()
                   Next
                   ' One message per press: brand, type, type again, serial, handler, then branch.
                   Assert.Equal({"叉车厂牌不能为空", "叉车类型不能为空", "叉车类型不能为空", "自编号不能为空", "经办人不能为空", "所属分部不能为空"}, UI.Messages)
                   Assert.True(f.Button1.Visible)
                   ' A save that fails shows the error alone and keeps the entry open.
                   UI.Pick(f.BMComboBox, "总部")
                   ' Every field check now passes, but a non-numeric TextBox2 makes the save
                   ' itself fail, adding a seventh message.
                   f.TextBox2.Text = "五万"
                   f.Button1.PerformClick()
                   Assert.Equal(7, UI.Messages.Count)
                   Assert.True(f.Button1.Visible)
               End Sub)
    End Sub

    <Fact>
    Public Sub Edit_and_save_updates_the_row_by_its_id()
        Dim sn = Fleet.Add("待租")
        ' The id is read before the serial changes, so the update can be found by id afterwards.
        Dim id = CInt(Db.Scalar("SELECT VehicleItemID FROM VehicleItem WHERE SerialNumber = @p0", sn))
        Dim sn2 = Db.NewKey("SN")
        UI.Run(Sub(main)
                   Dim f = Open(main)
                   Fleet.Find(f, sn)
                   ' Fleet.Find makes sn current, and TextBox22 then holds its id.
                   Assert.Equal(CStr(id), f.TextBox22.Text)
                   ' ToolStripButton2 starts the edit, and Button3 saves it.
                   f.ToolStripButton2.PerformClick()
                   f.TextBox1.Text = sn2
                   f.StatusTextBox.Text = "维修"
                   f.Button3.PerformClick()
                   Assert.Equal({"记录已经成功修改"}, UI.Messages)
                   Dim row = Db.Table("SELECT * FROM VehicleItem WHERE VehicleItemID = @p0", id).Rows(0)
                   Assert.Equal(sn2, CStr(row("SerialNumber")))
                   Assert.Equal("维修", CStr(row("Status")))
                   ' VehicleID is left at 1 by this edit.
                   Assert.Equal(1, CInt(row("VehicleID")))
                   Assert.False(f.Button3.Visible)
                   f.ToolStripButton2.PerformClick()
                   f.TextBox2.Text = "五万"
                   ' A non-numeric TextBox2 fails the update with one more message, and Button3
                   ' stays shown.
                   f.Button3.PerformClick()
                   Assert.Equal(2, UI.Messages.Count)
                   Assert.True(f.Button3.Visible)
                   f.StatusTextBox.Text = "报废"
                   ' Button4 drops the edit, so 报废 is never stored and Button4 hides.
                   f.Button4.PerformClick()
                   Assert.Equal("维修", CStr(Db.Scalar("SELECT Status FROM VehicleItem WHERE VehicleItemID = @p0", id)))
                   Assert.False(f.Button4.Visible)
               End Sub)
    End Sub

    <Fact>
    Public Sub Delete_asks_then_removes_the_row_and_warns_on_an_empty_list()
        Dim sn = Fleet.Add("待租")
        UI.Run(Sub(main)
                   Dim f = Open(main)
                   Fleet.Find(f, sn)
                   ' UI.Answer names the button the message box gets. No keeps the row, and Yes
                   ' lets the delete go ahead.
                   UI.Answer = "No"
                   f.ToolStripButton8.PerformClick()
                   Assert.NotNull(Db.Scalar("SELECT VehicleItemID FROM VehicleItem WHERE SerialNumber = @p0", sn))
                   UI.Answer = "Yes"
                   f.ToolStripButton8.PerformClick()
                   Assert.Null(Db.Scalar("SELECT VehicleItemID FROM VehicleItem WHERE SerialNumber = @p0", sn))
                   ' The confirm text appears once per press, and only the press answered Yes adds
                   ' the success message.
                   Assert.Equal({"您是否确定要删除该项记录", "您是否确定要删除该项记录", "记录已经成功删除"}, UI.Messages)
               End Sub)
    End Sub

    <Fact>
    Public Sub Delete_on_an_empty_register_warns()
        ' With VehicleItem emptied there is no current row, so TextBox22 is empty and the delete
        ' stops at a warning.
        Db.Table("DELETE FROM VehicleItem")
        UI.Run(Sub(main)
                   Dim f = Open(main)
                   Assert.Equal("", f.TextBox22.Text)
                   f.ToolStripButton8.PerformClick()
                   Assert.Equal({"内容为空！删除无法进行。"}, UI.Messages)
               End Sub)
    End Sub

    <Fact>
    Public Sub Query_lists_by_each_option()
        ' This forklift is expected to match every query option below, including 合力 and 电动平衡重.
        Dim sn = Fleet.Add("外租", "城西网点")
        UI.Run(Sub(main)
                   Dim f = Open(main)
                   ' rows sets the option and its value, runs the query, and returns the rows
                   ' loaded into the data set.
                   Dim rows = Function(opt As String, value As String) As List(Of DataRow)
                                  f.ToolStripComboBox1.Text = opt
                                  f.ToolStripTextBox1.Text = value
                                  f.ToolStripButton5.PerformClick()
                                  Return f.DrabeDexDataSet1.DataTable1.Rows.Cast(Of DataRow)().ToList()
                              End Function
                   Assert.Equal(sn, CStr(rows("自编号", sn).Single()("SerialNumber")))
                   ' Each entry gives the option text, its value, and the column that must hold
                   ' that value in every returned row.
                   For Each q In {({"厂牌", "合力", "VehicleTypeName"}), ({"状态", "外租", "Status"}), ({"叉车类型", "电动平衡重", "CCLX"}), ({"所属网点", "城西网点", "RShopName"})}
                       Dim found = rows(q(0), q(1))
                       Assert.Contains(sn, found.Select(Function(r) CStr(r("SerialNumber"))))
                       Assert.All(found, Sub(r) Assert.Equal(q(1), CStr(r(q(2)))))
                   Next
                   ' 显示全部 ignores the empty value and loads every VehicleItem row.
                   Assert.Equal(CInt(Db.Scalar("SELECT COUNT(*) FROM VehicleItem")), rows("显示全部", "").Count)
               End Sub)
    End Sub

    <Fact>
    Public Sub Report_prints_the_grid_under_its_title()
        Dim sn = Fleet.Add("待租")
        Dim since = Now.AddSeconds(-1)
        UI.Run(Sub(main)
                   Dim f = Open(main)
                   Fleet.Find(f, sn)
                   ' GridSerials is called only to switch to TabPage2 before printing.
                   GridSerials(f)
                   f.ToolStripButton3.PerformClick()
               End Sub)
        Dim text = Fleet.PrintedAfter(since)
        Assert.Contains("叉车明细表", text)
        Assert.Contains(sn, text)
    End Sub

    <Fact>
    Public Sub Close_closes_the_screen_and_its_connections()
        UI.Run(Sub(main)
                   Dim f = Open(main)
                   ' The adapter's connection is opened by hand, so the close button has an open
                   ' connection to close.
                   f.DataTable1TableAdapter.Connection.Open()
                   f.ToolStripButton9.PerformClick()
                   Application.DoEvents()
                   Assert.DoesNotContain(f, Application.OpenForms.Cast(Of Form)())
                   ' After ToolStripButton9 the form is gone from OpenForms, and the adapter's
                   ' connection is closed.
                   Assert.Equal(ConnectionState.Closed, f.DataTable1TableAdapter.Connection.State)
               End Sub)
    End Sub
End Class
