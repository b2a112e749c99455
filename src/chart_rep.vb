''' <summary>
''' Builds monthly comparison charts on a Dundas chart. For each month in a chosen range it computes
''' one number, stores it as a row of the shared table ct, then binds ct to Chart1 and sets the
''' titles. Two buttons fill ct: Button7 nets the sandoq ledger amounts per month through
''' customer_data_loader, and Button26 picks a calc_* helper from the chosen combo index through
''' vam_chart_type. The can_calc flag can be cleared by Button25 while Application.DoEvents lets
''' clicks through, which stops a running loop early. The form's Tag picks the tab shown, so it must
''' be set before the form loads.
''' </summary>
Public Class chart_rep
    ''' <summary>
    ''' Two-column table (ax holds the month name, ay the Double value) that both chart loops clear,
    ''' refill and bind to Chart1. Its columns are added only in me_Load, so running that code twice
    ''' would fail on duplicate column names.
    ''' </summary>
    Dim ct As New DataTable
    ''' <summary>
    ''' Set to True when a chart loop starts and cleared by Button25. It is checked only after a
    ''' month's row has been added, so the current month always finishes first.
    ''' </summary>
    Dim can_calc As Boolean = False
    ''' <summary>
    ''' Disposes the form while it closes, swallowing any exception so closing never reports an
    ''' error.
    ''' </summary>
    Private Sub me_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Try
            MyBase.Dispose()
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Tag is parsed with Val, so non-numeric text gives tab 0, while a Nothing Tag throws and is
    ''' reported through major.msg. Tab 0 titles the form with the chosen chart type, unless the
    ''' combo still shows a "---" entry, in which case the title is blanked. Tab 1 takes the tab's
    ''' own text.
    ''' </summary>
    Public Sub tab_selector()
        Try
            TabControl1.SelectedIndex = CInt(Val(Me.Tag.ToString))
            Select Case TabControl1.SelectedIndex
                Case 0

                    If vam_chart_type_cb.Text.Contains("---") = False Then
                        Me.Text = vam_chart_typelabel.Text
                    Else
                        Me.Text = ""
                    End If
                Case 1
                    Me.Text = TabControl1.SelectedTab.Text
            End Select
        Catch ex As Exception
            major.msg(ex.ToString)
        End Try
    End Sub
    Private Sub chart_rep_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.Escape Then
            Me.Close()
        End If
    End Sub
    
    ''' <summary>
    ''' Runs in a fixed order: tab and title first, then hiding the tab strip, chart settings,
    ''' command bindings, the ct columns, the sandoq combo, and finally the default year.
    ''' </summary>
    Private Sub me_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        tab_selector()
        ' Moving the tab control 25 pixels above the client area hides its tab headers, so tabs
        ' change only through Tag and tab_selector.
        TabControl1.Location = New Point(TabControl1.Location.X, -25)

        chart_sett_loader(Me.Chart1)
        chart_buttons()
        ct.Columns.Add("ax", GetType(String))
        ct.Columns.Add("ay", GetType(Double))
        Try
            ' The num column becomes the combo value, and Button7 passes it to
            ' customer_data_loader as sandoq_num when a single sandoq is charted.
            Dim sandoqTA As New cyvoroTableAdapters.sandoqTableAdapter
            Dim haditmp As New cyvoro

            sandoqTA.Fill(haditmp.sandoq)

            Me.ComboBox3.DataSource = haditmp.sandoq
            Me.ComboBox3.ValueMember = "num"
            Me.ComboBox3.DisplayMember = "sandoq_name"
            If TabControl1.SelectedIndex = 0 Then Me.Text = vam_chart_typelabel.Text
        Catch ex As Exception
            major.msg(ex.ToString)

        End Try
        Try
            ' Both year spinners default to the current Persian calendar year, which is the year
            ' used to build the date strings. If that year falls outside a spinner's range the
            ' assignment throws, and the error is silently ignored.
            Dim b As New System.Globalization.PersianCalendar
            Dim year As Integer = b.GetYear(Now)
            Me.year_Numeric.Value = year
            Me.year_Num2.Value = Me.year_Numeric.Value
        Catch ex As Exception

        End Try
    End Sub
    Public Sub chart_buttons()
        ' On Error Resume Next lets the remaining bindings go ahead if one SetCommand call fails.
        On Error Resume Next
        ' Each call binds a control to a chart command. The integer is cast to ChartCommandType,
        ' and the enum member's name is passed as the command string. The first Boolean is True
        ' for Button13 and Button12 onward, and False for tButton12, bButton15, rButton16,
        ' lButton17 and CheckBox3.
        Me.Chart1.SetCommand(Me.Button13, New Dundas.Charting.WinControl.CommandUI(CType(1035, Dundas.Charting.WinControl.ChartCommandType).ToString, True, False, False, ""))


        Me.Chart1.SetCommand(Me.tButton12, New Dundas.Charting.WinControl.CommandUI(CType(1024, Dundas.Charting.WinControl.ChartCommandType).ToString, False, False, False, ""))
        Me.Chart1.SetCommand(Me.bButton15, New Dundas.Charting.WinControl.CommandUI(CType(1025, Dundas.Charting.WinControl.ChartCommandType).ToString, False, False, False, ""))
        Me.Chart1.SetCommand(Me.rButton16, New Dundas.Charting.WinControl.CommandUI(CType(1023, Dundas.Charting.WinControl.ChartCommandType).ToString, False, False, False, ""))
        Me.Chart1.SetCommand(Me.lButton17, New Dundas.Charting.WinControl.CommandUI(CType(1022, Dundas.Charting.WinControl.ChartCommandType).ToString, False, False, False, ""))


        Me.Chart1.SetCommand(Me.CheckBox3, New Dundas.Charting.WinControl.CommandUI(CType(1018, Dundas.Charting.WinControl.ChartCommandType).ToString, False, False, False, ""))


        Me.Chart1.SetCommand(Me.Button12, New Dundas.Charting.WinControl.CommandUI(CType(1009, Dundas.Charting.WinControl.ChartCommandType).ToString, True, False, False, ""))
        Me.Chart1.SetCommand(Me.Button19, New Dundas.Charting.WinControl.CommandUI(CType(1100, Dundas.Charting.WinControl.ChartCommandType).ToString, True, False, False, ""))
        Me.Chart1.SetCommand(Me.Button15, New Dundas.Charting.WinControl.CommandUI(CType(1107, Dundas.Charting.WinControl.ChartCommandType).ToString, True, False, False, ""))
        Me.Chart1.SetCommand(Me.Button16, New Dundas.Charting.WinControl.CommandUI(CType(1104, Dundas.Charting.WinControl.ChartCommandType).ToString, True, False, False, ""))
        Me.Chart1.SetCommand(Me.Button17, New Dundas.Charting.WinControl.CommandUI(CType(1103, Dundas.Charting.WinControl.ChartCommandType).ToString, True, False, False, ""))
        Me.Chart1.SetCommand(Me.Button18, New Dundas.Charting.WinControl.CommandUI(CType(1102, Dundas.Charting.WinControl.ChartCommandType).ToString, True, False, False, ""))
        Me.Chart1.SetCommand(Me.Button20, New Dundas.Charting.WinControl.CommandUI(CType(1106, Dundas.Charting.WinControl.ChartCommandType).ToString, True, False, False, ""))
        Me.Chart1.SetCommand(Me.Button22, New Dundas.Charting.WinControl.CommandUI(CType(1099, Dundas.Charting.WinControl.ChartCommandType).ToString, True, False, False, ""))
    End Sub
    ''' <summary>
    ''' Puts major.company_name_read("") in title 0 and the caption in title 1, then rebinds and
    ''' redraws the chart. Chart1 must already have two titles. Both loops call this even after a
    ''' failure, so the chart shows whatever rows ct holds.
    ''' </summary>
    Public Sub chart_creator(ByVal second_line_title As String)
        Me.Chart1.Titles.Item(0).Text = major.company_name_read("")
        Me.Chart1.Titles.Item(1).Text = second_line_title
        Me.Chart1.DataBind()

        Me.Chart1.Update()
    End Sub
    ''' <summary>
    ''' CheckBox3 is also bound to a chart command in chart_buttons. Here it also shows or hides
    ''' Panel2.
    ''' </summary>
    Private Sub CheckBox3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox3.CheckedChanged
        Try
            If CheckBox3.Checked Then
                Me.Panel2.Show()
            Else
                Me.Panel2.Hide()
            End If
        Catch ex As Exception

        End Try
    End Sub
    Private Sub Button14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button14.Click


        ' The preview uses whichever page settings were set last, either by Button5 or by one of
        ' the chart loops.
        Me.Chart1.Printing.PrintPreview()

    End Sub
    ''' <summary>
    ''' The dialog is modal, and its values apply only on OK. Orientation index 1 gives landscape,
    ''' and any other index, -1 included, gives portrait. Margins takes left, right, top, bottom,
    ''' matching the l, r, t, b spinners. CType rounds their decimal values to whole numbers.
    ''' </summary>
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        chart_print_setting.ShowDialog()
        Try

            If chart_print_setting.DialogResult = DialogResult.OK Then

                Select Case chart_print_setting.paper_orintationCombo.SelectedIndex
                    Case 0
                        Me.Chart1.Printing.PrintDocument.DefaultPageSettings.Landscape = False
                    Case 1
                        Me.Chart1.Printing.PrintDocument.DefaultPageSettings.Landscape = True
                    Case Else
                        Me.Chart1.Printing.PrintDocument.DefaultPageSettings.Landscape = False
                End Select

                Me.Chart1.Printing.PrintDocument.DefaultPageSettings.Margins = New System.Drawing.Printing.Margins(CType(chart_print_setting.l_NumericUpDown2.Value, Integer), CType(chart_print_setting.r_NumericUpDown1.Value, Integer), CType(chart_print_setting.t_NumericUpDown3.Value, Integer), CType(chart_print_setting.b_NumericUpDown4.Value, Integer))

            End If
        Catch ex As Exception
            major.msg(ex.ToString)
        End Try

    End Sub

    ''' <summary>
    ''' Returns the sum of bestankar minus the sum of bedehkar for rows dated d1 to d2. The rows
    ''' come from fourteen source queries that share one filter and are merged into gh_sandoq, then
    ''' sorted and numbered. Each stage has its own Try, so a failure is reported and later stages
    ''' still run on whatever rows were gathered. If the final sum fails, the function returns 0.
    ''' </summary>
    Public Function customer_data_loader(ByVal d1 As String, ByVal d2 As String, ByVal sandoq_num As Integer, ByVal all_sandoq As Boolean, ByVal show_zero As Boolean) As Double

        Dim st As String
        Dim haditmp As New cyvoro
        haditmp.gh_sandoq.Clear()

        Dim bed As Double
        Dim bes As Double
        Dim sum As Double

        Try
            If all_sandoq = True Then


                ' BETWEEN on quoted strings compares dates as text. The order is right only when
                ' the stored datee values and both bounds share the same fixed-width
                ' year/month/day layout. d1 and d2 are concatenated straight into the filter text.
                st = "([datee] BETWEEN  '" & d1 & "'  AND  '" & d2 & "')"

            Else

                st = "([datee] BETWEEN  '" & d1 & "'  AND  '" & d2 & "') AND ([sandoq_num]=" & sandoq_num.ToString & ")"

            End If
            ' Button7 always passes True, which keeps rows where either column equals zero. False
            ' keeps rows with a positive amount in either column.
            If show_zero Then
                st &= " AND ([bedehkar]=0 OR [bestankar]=0)"
            Else
                st &= " AND ([bedehkar]>0 OR [bestankar]>0)"
            End If

            ' Every source uses the same filter. An exception in any one query skips all later
            ' sources, so the total then covers only the earlier ones.
            haditmp.gh_sandoq.Merge(major.sql_table_return_query("gh_cu_variz", "gh_cu_variz.*", st, My.Settings.mainConnectionString))
            haditmp.gh_sandoq.Merge(major.sql_table_return_query("gh_cu_bardasht", "gh_cu_bardasht.*", st, My.Settings.mainConnectionString))
            haditmp.gh_sandoq.Merge(major.sql_table_return_query("gh_cu_new_check", "gh_cu_new_check.*", st, My.Settings.mainConnectionString))
            haditmp.gh_sandoq.Merge(major.sql_table_return_query("gh_cu_vam_variz", "gh_cu_vam_variz.*", st, My.Settings.mainConnectionString))
            haditmp.gh_sandoq.Merge(major.sql_table_return_query("gh_hazineh", "gh_hazineh.*", st, My.Settings.mainConnectionString))
            haditmp.gh_sandoq.Merge(major.sql_table_return_query("gh_daramad", "gh_daramad.*", st, My.Settings.mainConnectionString))
            haditmp.gh_sandoq.Merge(major.sql_table_return_query("gh_vam", "gh_vam.*", st, My.Settings.mainConnectionString))
            haditmp.gh_sandoq.Merge(major.sql_table_return_query("gh_dirkard", "gh_dirkard.*", st, My.Settings.mainConnectionString))
            haditmp.gh_sandoq.Merge(major.sql_table_return_query("gh_aqsat", "gh_aqsat.*", st, My.Settings.mainConnectionString))
            haditmp.gh_sandoq.Merge(major.sql_table_return_query("gh_karmozd", "gh_karmozd.*", st, My.Settings.mainConnectionString))
            haditmp.gh_sandoq.Merge(major.sql_table_return_query("gh_karmozd_yekja", "gh_karmozd_yekja.*", st, My.Settings.mainConnectionString))
            ' Only this source is passed through major.dt_column_changer with bedehkar and
            ' bestankar before it is merged.
            haditmp.gh_sandoq.Merge(major.dt_column_changer(major.sql_table_return_query("gh_sandoq_first_mojoodi", "gh_sandoq_first_mojoodi.*", st, My.Settings.mainConnectionString), "bedehkar", "bestankar"))
            haditmp.gh_sandoq.Merge(major.sql_table_return_query("gh_sa_bank_bardasht_naqdi", "gh_sa_bank_bardasht_naqdi.*", st, My.Settings.mainConnectionString))
            haditmp.gh_sandoq.Merge(major.sql_table_return_query("gh_sa_bank_variz_naqdi", "gh_sa_bank_variz_naqdi.*", st, My.Settings.mainConnectionString))

        Catch ex As Exception
            major.show_hide_progress(2, "در حال پردازش اطلاعات")
            major.msg(ex.ToString)
        End Try
        Try
            ' Orders the merged rows by datee ascending through major.dt_datatable_merger.
            major.dt_datatable_merger(haditmp.gh_sandoq, "datee ASC", "")
        Catch ex As Exception
            major.show_hide_progress(2, "در حال پردازش اطلاعات")
            major.msg(ex.ToString)

        End Try
        Try
            ' Numbers radif from 1 to n in the current row order, then accepts the changes.
            For i = 0 To haditmp.gh_sandoq.Rows.Count - 1
                haditmp.gh_sandoq.Rows(i)("radif") = i + 1
            Next
            haditmp.gh_sandoq.AcceptChanges()
        Catch ex As Exception
            major.show_hide_progress(2, "در حال پردازش اطلاعات")
            major.msg(ex.ToString)
        End Try

        Try
            ' On an empty table, Compute returns DBNull, which is passed through
            ' major.dt_compute_to_double.
            bed = major.dt_compute_to_double(haditmp.gh_sandoq.Compute("Sum(bedehkar)", ""))
            bes = major.dt_compute_to_double(haditmp.gh_sandoq.Compute("Sum(bestankar)", ""))

            ' Example: bed 500 and bes 800 give (500 - 800) * -1 = 300.
            sum = (bed - bes) * -1
        Catch ex As Exception
            major.msg(ex.ToString)
        End Try

        Return sum
    End Function

    ''' <summary>
    ''' Charts one value per month, from from_month to to_month of year_Num2. RadioButton1 means all
    ''' sandoq rows; otherwise ComboBox3's value is read with Val. If from_month is greater than
    ''' to_month the loop never runs, and an empty table is bound.
    ''' </summary>
    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        msg_panel.Show()
        can_calc = True
        Try

            ct.Rows.Clear()
            For i As Integer = from_month.Value To to_month.Value
                Dim d1, d2, msg As String
                Dim mojoodi As Double
                msg = major.month_num_to_persian_name(i)
                msg_Label.Text = "در حال محاسبه آمار " & msg & " ماه "
                ' DoEvents repaints the progress label and lets a Button25 click clear can_calc
                ' during the loop.
                Application.DoEvents()

                mojoodi = 0
                ' Each month's bounds are year/month/01 and year/month/31, with the month text
                ' from major.zero_adder. Day 31 serves as the upper bound for every month.
                d1 = year_Num2.Value.ToString & "/" & major.zero_adder(i) & "/" & "01"
                d2 = year_Num2.Value.ToString & "/" & major.zero_adder(i) & "/" & "31"

                mojoodi = customer_data_loader(d1, d2, CInt(Val(ComboBox3.SelectedValue)), RadioButton1.Checked, True)
                ct.Rows.Add()
                ' i - from_month.Value is the row just added, since each pass adds exactly one
                ' row. Example: months 3 to 5 fill rows 0, 1 and 2.
                ct.Rows(i - from_month.Value)("ax") = msg
                ct.Rows(i - from_month.Value)("ay") = mojoodi
                ' After a stop, the rows already computed are still bound and charted.
                If can_calc = False Then Exit For
            Next

            Me.Chart1.DataSource = ct
            Me.Chart1.Series(0).ValueMembersY = "ay"
            Me.Chart1.Series(0).ValueMemberX = "ax"
            Me.Chart1.Series(0).Name = "موجودی صندوق"
            Me.Chart1.ChartAreas(0).AxisX.Title = "نام ماه"
            Me.Chart1.ChartAreas(0).AxisY.Title = "میزان موجودی - ریال"

            Me.Chart1.Series(0).Font = New System.Drawing.Font("B zar", 8.0!, System.Drawing.FontStyle.Bold)
            ' n0 shows values with group separators and no decimals.
            Me.Chart1.Series(0).LabelFormat = "n0"
            Me.Chart1.Printing.PrintDocument.DefaultPageSettings.Landscape = True
            Me.Chart1.Printing.PrintDocument.DefaultPageSettings.Margins = New System.Drawing.Printing.Margins(25, 25, 50, 50)

        Catch ex As Exception

            ' A failure hides the panel and reports the error, but chart_creator below still runs
            ' on the partial table.
            msg_panel.Hide()
            major.msg(ex.ToString)
        End Try
        chart_creator("نمودار مقایسه ای ماهیانه موجودی صندوق   سال: " & Me.year_Num2.Value.ToString)
        msg_panel.Hide()
    End Sub

    ''' <summary>
    ''' Panel3 is hidden again by Button21 and by the command buttons handled in Button22_Click.
    ''' </summary>
    Private Sub CheckBox8_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox8.CheckedChanged
        If Me.CheckBox8.Checked Then
            Me.Panel3.Show()
        Else
            Me.Panel3.Hide()
        End If
    End Sub

    Private Sub Button21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button21.Click
        ' Removes every annotation. Unchecking CheckBox8 also hides Panel3 through its handler.
        Me.Chart1.Annotations.Clear()
        Me.CheckBox8.Checked = False
    End Sub

    ''' <summary>
    ''' Shared handler for seven buttons that chart_buttons binds to chart commands. Each click
    ''' unchecks CheckBox8, which hides Panel3.
    ''' </summary>
    Private Sub Button22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button22.Click, Button20.Click, Button18.Click, Button15.Click, Button17.Click, Button16.Click, Button19.Click
        Me.CheckBox8.Checked = False
    End Sub

    Private Sub Button24_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button24.Click
        ' Plays a tutorial video whose path is resolved by major.pathh.
        major.movie_player(major.pathh("\data\help\movie\data\tutorial\1016\p1p_6_34_reps_chart.wmv"))
    End Sub

    Private Sub RadioButton2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton2.CheckedChanged
        ' The sandoq combo is usable only in single-sandoq mode. Button7 reads RadioButton1 to
        ' choose all sandoq rows.
        Me.ComboBox3.Enabled = Me.RadioButton2.Checked
    End Sub

    Private Sub Button25_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button25.Click
        ' This takes effect only while a loop is running DoEvents, and the loop stops after its
        ' current month.
        can_calc = False
    End Sub

    ''' <summary>
    ''' Maps the combo index to a calculation over dates d to d1. Indices 2, 5, 8, 11, 14, 17, 20,
    ''' 23, 26, 28, 30, 33, 35 and 37, and any index above 38, match no case and return 0.
    ''' </summary>
    Public Function vam_chart_type(ByVal ii As Integer, ByVal d As String, ByVal d1 As String) As Double
        Dim temp As Double = 0
        Select Case ii
            Case 0
                temp = calc_vam(d, d1, 0, True)
            Case 1
                temp = calc_vam_count(d, d1, 0, True)

            Case 3
                temp = calc_vam_tasvieh_sum(d, d1, "تسویه شد")
            Case 4
                temp = calc_vam_tasvieh_count(d, d1, "تسویه شد")

            Case 6
                temp = calc_vam_tasvieh_sum(d, d1, "تسویه نشده")
            Case 7
                temp = calc_vam_tasvieh_count(d, d1, "تسویه نشده")

            Case 9
                temp = calc_vam_request_sum(d, d1, True, "")
            Case 10
                temp = calc_vam_request_count(d, d1, True, "")
            Case 12
                temp = calc_vam_request_sum(d, d1, False, "در انتظار")
            Case 13
                temp = calc_vam_request_count(d, d1, False, "در انتظار")
            Case 15
                temp = calc_vam_request_sum(d, d1, False, "پرداخت شد")
            Case 16
                temp = calc_vam_request_count(d, d1, False, "پرداخت شد")


            Case 18
                temp = calc_qest(d, d1, 0, True)
            Case 19
                temp = calc_qest_count(d, d1)

            Case 21
                temp = calc_variz_naqd(d, d1, 0, True)
            Case 22
                temp = calc_variz_naqd_count(d, d1)

            Case 24
                temp = calc_bardasht(d, d1, 0, True)
            Case 25
                temp = calc_bardasht_count(d, d1)

            Case 27
                temp = calc_hazineh(d, d1, 0, True)
            Case 29
                temp = calc_daramad(d, d1, 0, True)
            Case 31
                temp = calc_dirkard(d, d1, 0, True)
            Case 32
                temp = calc_dirkard_count(d, d1)
            Case 34

                ' Adds the two karmozd totals, karmozd_taqsim_aqsat and karmozd_yekja, over the
                ' same period.
                temp = calc_karmozd_taqsim_aqsat(d, d1, 0, True) + calc_karmozd_yekja(d, d1, 0, True)
            Case 36


                temp = sood_calc(d, d1)

            Case 38

                temp = traznameh_calc(d, d1)
        End Select
        Return temp
    End Function
    ''' <summary>
    ''' Fills traznameh_dt through traz_calc with the "taraz" argument and returns Sum(bes) -
    ''' Sum(bed). Example: bes 1200 and bed 700 give 500. If Compute fails, the result is 0.
    ''' </summary>
    Public Function traznameh_calc(ByVal d As String, ByVal d1 As String) As Double
        Dim sh As New cyvoro
        traz_calc(sh.traznameh_dt, d, d1, 0, True, "taraz")

        Dim bed, bes, sum As Double

        Try

            bed = major.dt_compute_to_double(sh.traznameh_dt.Compute("Sum(bed)", ""))
            bes = major.dt_compute_to_double(sh.traznameh_dt.Compute("Sum(bes)", ""))


            sum = bes - bed
        Catch ex As Exception
            major.msg(ex.ToString)
        End Try


        Return sum
    End Function
    ''' <summary>
    ''' Builds five rows in sandoq_sood. The first four hold income totals in bes, and the fifth
    ''' holds calc_hazineh in bed. The result is Sum(bes) - Sum(bed). Example: bes values 100, 200,
    ''' 50 and 30 with bed 80 give (80 - 380) * -1 = 300.
    ''' </summary>
    Public Function sood_calc(ByVal d As String, ByVal d1 As String) As Double
        Dim sh As New cyvoro
        Dim sum, bed, bes, sood As Double
        Dim Titlearray(4) As String

        Try
            Titlearray(0) = "جمع کارمزد دریافتی بصورت یکجا"
            Titlearray(1) = "جمع کارمزد دریافتی تقسیم شده روی اقساط"
            Titlearray(2) = "جمع دیرکرد وام"
            Titlearray(3) = "جمع درآمد"
            Titlearray(4) = "جمع هزینه"
            For i = 0 To Titlearray.Length - 1
                ' Adds rows numbered 1 to 5 with zero amounts, so that Rows(0) to Rows(4) exist
                ' for the assignments below.
                sh.sandoq_sood.Addsandoq_soodRow(i + 1, Titlearray(i), 0, 0, "")
            Next

            sh.sandoq_sood.AcceptChanges()
        Catch ex As Exception
            major.msg(ex.ToString)
        End Try


        ' These assignments sit outside any Try, so a failure here passes up to the caller's
        ' handler.
        sum = calc_karmozd_yekja(d, d1, 0, True)
        sh.sandoq_sood.Rows(0)("bes") = sum
        sh.sandoq_sood.Rows(0)("bed") = 0

        sum = calc_karmozd_taqsim_aqsat(d, d1, 0, True)
        sh.sandoq_sood.Rows(1)("bes") = sum
        sh.sandoq_sood.Rows(1)("bed") = 0

        sum = calc_dirkard(d, d1, 0, True)
        sh.sandoq_sood.Rows(2)("bes") = sum
        sh.sandoq_sood.Rows(2)("bed") = 0

        sum = calc_daramad(d, d1, 0, True)
        sh.sandoq_sood.Rows(3)("bes") = sum
        sh.sandoq_sood.Rows(3)("bed") = 0

        sum = calc_hazineh(d, d1, 0, True)
        sh.sandoq_sood.Rows(4)("bed") = sum
        sh.sandoq_sood.Rows(4)("bes") = 0

        Try
           
            Dim tt As Double
            bed = major.dt_compute_to_double(sh.sandoq_sood.Compute("Sum(bed)", ""))
            bes = major.dt_compute_to_double(sh.sandoq_sood.Compute("Sum(bes)", ""))

            tt = bed - bes
            sood = tt * -1
        Catch ex As Exception
            major.msg(ex.ToString)
        End Try

        Return sood
    End Function


    ''' <summary>
    ''' Charts the chosen vam_chart_type_cb calculation for each month from from_month1 to to_month1
    ''' of year_Numeric. Any combo text containing "-" is rejected, as is the case where nothing is
    ''' selected.
    ''' </summary>
    Private Sub Button26_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button26.Click
        If vam_chart_type_cb.Text.Contains("-") Then
            MsgBox("لطفا نوع نمودار را انتخاب نمایید", MsgBoxStyle.Information, "")
            Exit Sub
        End If
        If vam_chart_type_cb.SelectedIndex = -1 Then
            MsgBox("کاربر گرامی: نوع نمودار انتخاب نشده است", MsgBoxStyle.Information, "")
            Exit Sub
        End If
        msg_panel.Show()
        can_calc = True
        Try

            ct.Rows.Clear()
            For i As Integer = from_month1.Value To to_month1.Value
                Dim d1, d2, msg As String
                Dim mojoodi As Double
                msg = major.month_num_to_persian_name(i)
                msg_Label.Text = "در حال محاسبه آمار " & msg & " ماه "
                Application.DoEvents()

                mojoodi = 0
                d1 = year_Numeric.Value.ToString & "/" & major.zero_adder(i) & "/" & "01"
                d2 = year_Numeric.Value.ToString & "/" & major.zero_adder(i) & "/" & "31"

                ' The combo index is passed straight to vam_chart_type, so the item order must
                ' match its Case numbers.
                mojoodi = vam_chart_type(vam_chart_type_cb.SelectedIndex, d1, d2)
                ct.Rows.Add()
                ct.Rows(i - from_month1.Value)("ax") = msg
                ct.Rows(i - from_month1.Value)("ay") = mojoodi
                If can_calc = False Then Exit For
            Next

            Me.Chart1.DataSource = ct
            Me.Chart1.Series(0).ValueMembersY = "ay"
            Me.Chart1.Series(0).ValueMemberX = "ax"
            ' The series name and Y-axis title come from ComboBox1, which the SelectedIndexChanged
            ' handler keeps on the same index as vam_chart_type_cb.
            Me.Chart1.Series(0).Name = ComboBox1.Text
            Me.Chart1.ChartAreas(0).AxisX.Title = " ماه "
            Me.Chart1.ChartAreas(0).AxisY.Title = ComboBox1.Text

            Me.Chart1.Series(0).Font = New System.Drawing.Font("B zar", 8.0!, System.Drawing.FontStyle.Bold)
            Me.Chart1.Series(0).LabelFormat = "n0"
            Me.Chart1.Printing.PrintDocument.DefaultPageSettings.Landscape = True
            Me.Chart1.Printing.PrintDocument.DefaultPageSettings.Margins = New System.Drawing.Printing.Margins(25, 25, 50, 50)

        Catch ex As Exception

            msg_panel.Hide()
            major.msg(ex.ToString)
        End Try
        chart_creator(vam_chart_type_cb.Text & "  سال: " & Me.year_Numeric.Value.ToString)
        msg_panel.Hide()

    End Sub

    

    ''' <summary>
    ''' Mirrors the index into ComboBox1, which must have at least as many items as
    ''' vam_chart_type_cb or the assignment throws. It then copies the text to the label and
    ''' refreshes the form title through tab_selector.
    ''' </summary>
    Private Sub vam_chart_type_cb_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles vam_chart_type_cb.SelectedIndexChanged
        Me.ComboBox1.SelectedIndex = Me.vam_chart_type_cb.SelectedIndex

        vam_chart_typelabel.Text = vam_chart_type_cb.Text
        tab_selector()
    End Sub
End Class
