''' <summary>
''' Records miscellaneous fees against a vehicle serial number. Each save writes a row to the
''' OtherFee table and a matching row to the YZHS table, linked by the same fee number.
''' ToolStripButton1 enters add mode and shows Button1 (save) and Button2 (cancel); ToolStripButton2
''' enters edit mode and shows Button3 (cancel) and Button4 (save). Only one pair is visible at a
''' time. Both adapters fill DrabeDexDataSet1, and their connections are closed when the form
''' closes.
''' </summary>
Public Class frmOtherFee

    
    Private Sub frmOtherFee_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.YZHSTableAdapter.Fill(Me.DrabeDexDataSet1.YZHS)
        Me.OtherFeeTableAdapter.Fill(Me.DrabeDexDataSet1.OtherFee)

    End Sub
 
    Private Sub ToolStripButton9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton9.Click
        Me.Close()
    End Sub

    Private Sub FixDataGridView_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles FixDataGridView.CellContentClick

    End Sub

    ''' <summary>
    ''' Colours rows by index parity, so rows 0, 2, 4 get AntiqueWhite and rows 1, 3, 5 get
    ''' PowderBlue. Because this runs per cell as the cell is formatted, the striping stays correct
    ''' after every refill or filter.
    ''' </summary>
    Private Sub FixDataGridView_CellFormatting(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles FixDataGridView.CellFormatting
        If e.RowIndex Mod 2 = 0 Then
            e.CellStyle.BackColor = Color.AntiqueWhite
        Else
            e.CellStyle.BackColor = Color.PowderBlue

        End If
    End Sub

    ''' <summary>
    ''' Prints the grid as a table through DgVprint1, with the fixed report title centred.
    ''' </summary>
    Private Sub ToolStripButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton3.Click
        DgVprint1.Alignment = StringAlignment.Center
        DgVprint1.MainTitle = "其它费用明细表"
        DgVprint1.PrintType = VBprinter.DGVprint.mytype.表格打印
        DgVprint1.Print(FixDataGridView, False)
    End Sub
    ''' <summary>
    ''' Clears the entry controls for a new record. The fee becomes "0" rather than empty, and the
    ''' date becomes today. BHTextBox and FixIDTextBox are left alone, so the caller must set the
    ''' fee number.
    ''' </summary>
    Private Sub QK()
        SNComboBox.Text = ""
        FeeFixTextBox.Text = 0
        RepairShopNameComboBox.Text = ""
        DateOnDateTimePicker.Value = Today

        DescrTextBox.Text = ""
        EmployeeNameComboBox.Text = ""

    End Sub
    ''' <summary>
    ''' Rebuilds the employee list from eCommDBCall.ShowEmployee, clearing it first so repeated
    ''' calls do not duplicate names. The typed loop variable makes For Each convert each element,
    ''' so an element that is not an Employee throws InvalidCastException.
    ''' </summary>
    Public Sub Em()
        EmployeeNameComboBox.Items.Clear()
        Dim eCommCaller As New eCommDBCall
        Dim EmCollection As Collection
        Dim emi As Employee
        EmCollection = eCommCaller.ShowEmployee
        For Each emi In EmCollection
            EmployeeNameComboBox.Items.Add(emi.EmployeeName)
        Next
    End Sub
    ''' <summary>
    ''' Rebuilds the serial-number list the same way, using the VehicleItem elements from ShowSN.
    ''' </summary>
    Public Sub SN()
        SNComboBox.Items.Clear()
        Dim eCommCaller As New eCommDBCall
        Dim SNCollection As Collection
        Dim SNi As VehicleItem
        SNCollection = eCommCaller.ShowSN
        For Each SNi In SNCollection
            SNComboBox.Items.Add(SNi.SerialNumber)
        Next
    End Sub
    Private Sub ToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton1.Click
        QK()
        SN()
        Em()
        DateOnDateTimePicker.Value = Today

        ' The number is "OTFD" followed by a 14-digit timestamp to the second, so two add clicks
        ' within the same second produce the same number.
        BHTextBox.Text = "OTFD" & Format(Date.Now, "yyyyMMddHHmmss")

        Button1.Visible = True
        Button2.Visible = True

        Button3.Visible = False
        Button4.Visible = False


    End Sub

    ''' <summary>
    ''' Checks the required fields in a fixed order (number, fee name, serial, employee); the first
    ''' empty one stops the save and takes the focus. The YZHS row carries the fee in its seventh
    ''' argument, zeros elsewhere, and the same number as the OtherFee row.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If BHTextBox.Text = "" Then
            MsgBox("费用单编号不能为空", MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        End If

        If RepairShopNameComboBox.Text = "" Then
            MsgBox("费用名称不能为空", MsgBoxStyle.Exclamation, "提示 ")
            RepairShopNameComboBox.Focus()
            Exit Sub
        End If
        If SNComboBox.Text = "" Then
            MsgBox("自编号不能为空", MsgBoxStyle.Exclamation, "提示 ")
            SNComboBox.Focus()
            Exit Sub
        End If
        If EmployeeNameComboBox.Text = "" Then
            MsgBox("经办人不能为空", MsgBoxStyle.Exclamation, "提示 ")
            EmployeeNameComboBox.Focus()
            Exit Sub
        End If
        Try
            ' The fee text is converted implicitly to the query's parameter type. Non-numeric text
            ' throws here, and the general handler below reports it.
            OtherFeeTableAdapter.InsertQuery(Me.RepairShopNameComboBox.Text, Me.SNComboBox.Text, Me.EmployeeNameComboBox.Text, Me.DateOnDateTimePicker.Value, Me.FeeFixTextBox.Text, Me.DescrTextBox.Text, Me.BHTextBox.Text)
            Me.YZHSTableAdapter.InsertQuery(SNComboBox.Text, DateOnDateTimePicker.Value, 0, 0, 0, 0, FeeFixTextBox.Text, 0, BHTextBox.Text)
            ' Only OtherFee is reloaded, since the grid shows that table. The buttons are hidden
            ' only after success, so after an error the user can correct the fields and retry.
            OtherFeeTableAdapter.Fill(DrabeDexDataSet1.OtherFee)
            MsgBox("记录已经成功添加", MsgBoxStyle.Exclamation, "提示")
            Button1.Visible = False
            Button2.Visible = False
        Catch ex As DBConcurrencyException
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "提示")
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "提示")
        End Try
    End Sub

    ''' <summary>
    ''' Runs the same validation as Button1, then updates the OtherFee row identified by
    ''' FixIDTextBox.Text. YZHS gets the same argument list as on insert.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
       
        If BHTextBox.Text = "" Then
            MsgBox("费用单编号不能为空", MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        End If

        If RepairShopNameComboBox.Text = "" Then
            MsgBox("费用名称不能为空", MsgBoxStyle.Exclamation, "提示 ")
            RepairShopNameComboBox.Focus()
            Exit Sub
        End If
        If SNComboBox.Text = "" Then
            MsgBox("自编号不能为空", MsgBoxStyle.Exclamation, "提示 ")
            SNComboBox.Focus()
            Exit Sub
        End If
        If EmployeeNameComboBox.Text = "" Then
            MsgBox("经办人不能为空", MsgBoxStyle.Exclamation, "提示 ")
            EmployeeNameComboBox.Focus()
            Exit Sub
        End If
        Try
            OtherFeeTableAdapter.UpdateQuery(Me.RepairShopNameComboBox.Text, Me.SNComboBox.Text, Me.EmployeeNameComboBox.Text, Me.DateOnDateTimePicker.Value, Me.FeeFixTextBox.Text, Me.DescrTextBox.Text, Me.BHTextBox.Text, Me.FixIDTextBox.Text)
            Me.YZHSTableAdapter.UpdateQuery(SNComboBox.Text, DateOnDateTimePicker.Value, 0, 0, 0, 0, FeeFixTextBox.Text, 0, BHTextBox.Text)
            OtherFeeTableAdapter.Fill(DrabeDexDataSet1.OtherFee)
            MsgBox("记录已经成功修改", MsgBoxStyle.Exclamation, "提示")
            Button3.Visible = False
            Button4.Visible = False
        Catch ex As DBConcurrencyException
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "提示")
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "提示")
        End Try
    End Sub 
    ''' <summary>
    ''' Leaves add mode by reloading the grid from the database; the values typed into the controls
    ''' stay in place.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        OtherFeeTableAdapter.Fill(DrabeDexDataSet1.OtherFee)
        Button1.Visible = False
        Button2.Visible = False
    End Sub

    ''' <summary>
    ''' Leaves edit mode the same way, without writing anything.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        OtherFeeTableAdapter.Fill(DrabeDexDataSet1.OtherFee)
        Button3.Visible = False
        Button4.Visible = False
    End Sub

    ''' <summary>
    ''' Does not clear the fields, so Button4 writes whatever values the controls currently hold.
    ''' </summary>
    Private Sub ToolStripButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton2.Click
        Button1.Visible = False
        Button2.Visible = False

        Button3.Visible = True
        Button4.Visible = True
    End Sub

    ''' <summary>
    ''' Closes both adapters' connections when the form goes away.
    ''' </summary>
    Private Sub frmOtherFee_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.Closing
        Me.YZHSTableAdapter.Connection.Close()
        Me.OtherFeeTableAdapter.Connection.Close()
    End Sub

    ''' <summary>
    ''' Filters by the choice in ToolStripComboBox1. The show-all choice reloads every row; the
    ''' serial choice calls FillBySN with the search text. Empty search text leaves the grid
    ''' unchanged.
    ''' </summary>
    Private Sub ToolStripButton5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton5.Click
        If ToolStripComboBox1.Text = "显示全部" Then
            Me.OtherFeeTableAdapter.Fill(Me.DrabeDexDataSet1.OtherFee)
            OtherFeeTableAdapter.Connection.Close()
        End If
        If ToolStripComboBox1.Text = "自编号" Then
            If ToolStripTextBox1.Text <> "" Then
                Me.OtherFeeTableAdapter.FillBySN(Me.DrabeDexDataSet1.OtherFee, ToolStripTextBox1.Text)
            End If
        End If
        If ToolStripComboBox1.Text = "厂牌" Then
            If ToolStripTextBox1.Text <> "" Then
            End If
        End If
    End Sub
End Class
