''' <summary>
''' Shows the paid installments of the loan whose number is held in the form's Tag, with loan totals
''' and a running balance on each row. On load the aqsat table is filled for that loan, calc then
''' writes the debt, fee, paid and remaining totals to labels, and mande_calc then reads
''' total_bedehi back to fill each row's mandeh. The amount, fee and fee method come from an open
''' aqsat_list_betafkik form showing the same loan, or else from vam_list_tasvieh. Printing packs an
''' @-separated descriptor into the print dialog's Tag.
''' </summary>
Public Class vam_aqsat_list

   Public Function calc() As Integer
      ' The list that opened it shows the loan: aqsat_list_betafkik when it has this loan, else vam_list_tasvieh (same labels).
      Dim b As aqsat_list_betafkik = My.Application.OpenForms.OfType(Of aqsat_list_betafkik)().FirstOrDefault(Function(f) f.NumLabel1.Text = CStr(Me.Tag))
      ' Both branches build an anonymous object with the same three label members, so the code
      ' below reads either source the same way.
      Dim vam_list_tasvieh = If(b Is Nothing, New With {My.Forms.vam_list_tasvieh.Vam_mablaqLabel, My.Forms.vam_list_tasvieh.Karmozd_amountLabel, My.Forms.vam_list_tasvieh.Karmozd_take_type_codeLabel}, _
                                New With {b.Vam_mablaqLabel, b.Karmozd_amountLabel, b.Karmozd_take_type_codeLabel})
      'محاسبات
      'مبلغ وام
      Dim vam_daryaft_sum As Integer = Val(vam_list_tasvieh.Vam_mablaqLabel.Text)
      vam_price.Text = major.format_number(vam_daryaft_sum.ToString)
      'محاسبات
      'مقادیر برای سایر فرم ها
      'جمع کل کارمزد
      Dim karmozd As Integer = Val(vam_list_tasvieh.Karmozd_amountLabel.Text)
      'روش کسر
      Dim mande As Integer
      ' Code 1 means the fee is deducted from the loan, so the debt is the loan amount alone; e.g.
      ' a loan of 10,000,000 with a fee of 400,000 owes 10,000,000, and under any other code it
      ' owes 10,400,000.
      If Val(vam_list_tasvieh.Karmozd_take_type_codeLabel.Text) = 1 Then 'کسر کارمزد از وام
         karmozd_sum.Text = "0 - کسر شده از وام"
         total_bedehi.Text = major.format_number(Val(vam_daryaft_sum).ToString)
      Else
         total_bedehi.Text = major.format_number(Val(vam_daryaft_sum + karmozd).ToString)
         karmozd_sum.Text = major.format_number(karmozd.ToString)
      End If

      ' GetValueOrDefault turns a null sum into 0 when the loan has no installments.
      Dim cyvoro_aqsat_ghesti_sum As Integer = AqsatTableAdapter.sum_aqsat_dade_shodeh((Val(Me.Tag))).GetValueOrDefault 'جمع اقساط پرداختی

      If Val(vam_list_tasvieh.Karmozd_take_type_codeLabel.Text) = 1 Then  'کسر کارمزد از وام
         mande = vam_daryaft_sum - cyvoro_aqsat_ghesti_sum
      Else
         mande = vam_daryaft_sum + karmozd - cyvoro_aqsat_ghesti_sum
      End If
      ' A remainder of exactly zero shows the settled text instead of a number.
      If mande = 0 Then total_mandeh_bedehi.Text = "تسویه شده" Else total_mandeh_bedehi.Text = major.format_number(mande.ToString)  'مانده بدهی

      If cyvoro_aqsat_ghesti_sum = 0 Then total_given_aqsat.Text = "0" Else total_given_aqsat.Text = major.format_number(cyvoro_aqsat_ghesti_sum.ToString)
      Return mande
   End Function
   Public Sub mande_calc()
      Dim rowCount As Double = 1
      rowCount = DataGridView1.Rows.Count

      Dim sum_amount As Double
      Dim sums As Double
      Dim mandeh As Double
      Dim fil As String

      Try
         For Each drFind As DataRow In Cyvoro.aqsat.Rows
            ' The first column of the row is the cutoff for a cumulative sum of installments up to
            ' and including this row's num.
            sums = drFind(0) '******  iterate    ***********

            fil = "num" & " <= " & sums & ""
            sum_amount = major.dt_compute_to_double(Cyvoro.aqsat.Compute("Sum(qest_amount)", fil))
            ' Commas are stripped from the label calc formatted; e.g. a debt of 10,400,000 with
            ' installments 1 and 2 of 500,000 gives row 2 a mandeh of 9,400,000.
            mandeh = Val(total_bedehi.Text.Replace(",", "")) - sum_amount
            Cyvoro.aqsat.Rows(Cyvoro.aqsat.Rows.IndexOf(drFind))("mandeh") = mandeh

100:        'ادامه محاسبات
         Next
      Catch exp As Exception
         ' An exception shows its full text and leaves later rows without a new mandeh.
         major.msg(exp.ToString)
      End Try
   End Sub
   Private Sub me_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
      Try
         ' The order matters: mande_calc needs the rows loaded and total_bedehi already set by
         ' calc.
         AqsatTableAdapter.FillBy_vam_number(Cyvoro.aqsat, Val(Me.Tag))
         calc()
         mande_calc()

      Catch ex As Exception
         MsgBox("بروز خطا. قادر به خواندن اطلاعات  نیستم")
      End Try

      Try
         ' n0 shows thousands separators with no decimals; any error here, such as a missing
         ' column, is ignored.
         DataGridView1.Columns.Item("mandeh").DefaultCellStyle.Format = "n0"
      Catch ex As Exception

      End Try
   End Sub

   Private Sub me_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
      Select Case e.KeyCode
         Case Keys.Escape
            Me.Close()
      End Select
   End Sub

   Private Sub print_button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles print_button.Click
      ' An empty grid stops the print before any data is written.
      If DataGridView1.Rows.Count = 0 Then
         MsgBox("کاربر گرامی : اطلاعاتی برای چاپ وجود ندارد", vbInformation + vbOKOnly, "")
         Exit Sub
      End If
      Dim pch As New olampus_ns.print_select
      Dim radif As String = "تاریخ گزارش: " & major.current_date_read("olampus")
      Dim realtime As String = "ساعت چاپ: " & Format(Now, "HH:mm:ss")
      Dim user As String = "نام کاربر: " & major.current_user_read("olampus")
      Dim shmarechek As String = "گزارش اقساط داده شده وام شماره  " & vam_code.Text
      ' The fields go in a fixed order, joined by "@", ending with the sort "ASC,num".
      pch.Tag = Cyvoro.aqsat.TableName & "@num<1100@" & My.Settings.mainConnectionString & "@" & shmarechek & "@" & "p" & "@" & major.version_permission_enabler(public_objects.ver_line_reader(37)).ToString & "37" & "@" & radif & "@" & realtime & "@" & user & "@" & "True" & "@" & "ASC,num"
      major.grid_print_data_to_xml(Cyvoro, Cyvoro.aqsat.TableName)
      major.sett_writer2_all(26, "data\help\movie\data\tutorial\1020\p1p_7_6_grid_to_print.wmv", "olampus")

      pch.ShowDialog()
   End Sub


   Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
      ' The progress call is made with 1 before the help page is opened and with 2 after it.
      major.show_hide_progress(1, "در حال آماده سازی مطالب")
      Process.Start(major.pathh("\data\help\reba.htm"))
      major.show_hide_progress(2, "در حال آماده سازی مطالب")
   End Sub
End Class
