' The program's main window: the MDI container with one menu item for each top-level screen.
Public Class main

    ''' <summary>
    ''' The menus are filled when the window first loads, so each item's screen and tag are wired
    ''' through menu_add rather than set by hand.
    ''' </summary>
    Private Sub main_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        menu_build()
    End Sub

    ' One item a screen: its title, and the screen it opens as an MDI child.
    Private Sub menu_add(ByVal parent As ToolStripMenuItem, ByVal caption As String, ByVal screen As Func(Of Form), Optional ByVal tag As Object = Nothing)
        ' The caption becomes the menu text as given, including any trailing space some callers
        ' pass.
        Dim item As New ToolStripMenuItem(caption)
        ' The click handler captures screen and tag, and calls screen() again on every click. A
        ' My.Forms entry gives back its default instance, so a screen that is still open comes
        ' forward again. After that screen is closed, My.Forms makes a new one. An entry built
        ' with New opens another window on each click.
        AddHandler item.Click, Sub()
                                   Dim f As Form = screen()
                                   ' Tag is set only when the caller passed one, so Nothing leaves
                                   ' the form's own Tag alone. It is set before Show because the
                                   ' form's Load runs on its first Show and may read it. For
                                   ' example, the two chart items pass 0 and 1 to pick the chart,
                                   ' and 0 counts here because a boxed 0 is not Nothing.
                                   If tag IsNot Nothing Then f.Tag = tag
                                   ' MdiParent must be set before Show so the screen opens inside
                                   ' this window rather than as a separate top-level one.
                                   f.MdiParent = Me
                                   f.Show()
                                   ' BringToFront matters when the default instance was already
                                   ' open behind other child windows.
                                   f.BringToFront()
                               End Sub
        ' Items appear in the order menu_add is called, so the order of the calls below is the
        ' order the user sees.
        parent.DropDownItems.Add(item)
    End Sub

    ''' <summary>
    ''' Each builder only appends to its own menu, so swapping these calls changes nothing visible.
    ''' Moving a menu_add line between builders moves the item to that menu.
    ''' </summary>
    Private Sub menu_build()
        customers_menu_build()
        operations_menu_build()
        loans_menu_build()
        banks_menu_build()
        reports_menu_build()
        cheque_menu_build()
        tools_menu_build()
    End Sub

    Private Sub customers_menu_build()
        menu_add(customers_menu, "تعریف گروه ", Function() My.Forms.customer_group_register)
        menu_add(customers_menu, "افتتاح حساب مشتری ها - انتخاب گروه", Function() My.Forms.customer_group_list)
        menu_add(customers_menu, "بستن حساب مشتریان", Function() My.Forms.close_acc_customer_list)
        menu_add(customers_menu, "جستجو و چاپ لیست مشخصات اعضا", Function() My.Forms.search_print_customer)
        menu_add(customers_menu, "ارسال پیامک به متولدین امروز", Function() My.Forms.customer_bdate_sendsms)
    End Sub

    Private Sub operations_menu_build()
        menu_add(operations_menu, "میز واریز و برداشت", Function() My.Forms.variz_bardasht_desk)
        menu_add(operations_menu, "گزارش کارکرد حساب مشتری", Function() My.Forms.customer_karkard_rep)
        menu_add(operations_menu, "لیست چک ها ی دریافتی از مشتری بر اساس سررسید", Function() My.Forms.cheque_daryafti_sarresid)
        menu_add(operations_menu, "لیست چک ها ی پرداختی به مشتری بر اساس سررسید", Function() My.Forms.cheque_out_mine_sarresid)
    End Sub

    Private Sub loans_menu_build()
        menu_add(loans_menu, "ثبت تقاضای وام", Function() My.Forms.vam_request)
        menu_add(loans_menu, "تغییر وضعیت تقاضا های وام", Function() My.Forms.vam_request_st_change)
        menu_add(loans_menu, "میز وام", Function() My.Forms.vam_desk)
        menu_add(loans_menu, "تعریف نوع وام و کارمزد و دیرکرد", Function() My.Forms.vam_type_form)
        menu_add(loans_menu, "دریافت اقساط وام", Function() My.Forms.vam_list_aqsat)
        menu_add(loans_menu, "تسویه وام ها", Function() My.Forms.vam_list_tasvieh)
        menu_add(loans_menu, "لیست اقساط دریافتی به تفکیک مشتریان", Function() My.Forms.aqsat_list_betafkik)
        menu_add(loans_menu, "گزارش اقساط  معوقه (عقب افتاده) مشتریان", Function() My.Forms.gh_aqsat_takhir_rep)
        menu_add(loans_menu, "گزارش جامع اقساط دریافتی از مشتریان", Function() My.Forms.gh_aqsat_total_rep)
        menu_add(loans_menu, "گزارش  تقاضا های وام", Function() My.Forms.gh_vam_request)
        menu_add(loans_menu, "گزارش تعداد وام های پرداختی بر اساس نوع وام", Function() My.Forms.vam_type_rep_form)
    End Sub

    Private Sub banks_menu_build()
        menu_add(banks_menu, "تعریف بانک", Function() My.Forms.bank_infoo)
        menu_add(banks_menu, "واریز نقدی به بانک", Function() My.Forms.bank_variz_naqdi)
        menu_add(banks_menu, "برداشت نقدی از بانک", Function() My.Forms.bank_bardasht_naqdi)
        menu_add(banks_menu, "تعریف صندوق", Function() My.Forms.sandoq_info)
        menu_add(banks_menu, "تعیین صندوق پیش فرض", Function() My.Forms.current_sandoq)
        menu_add(banks_menu, "تعریف  گروه هزینه ها ", Function() My.Forms.hazineh_moeen)
        menu_add(banks_menu, "چاپ لیست هزینه ها", Function() My.Forms.hazineh_print)
        menu_add(banks_menu, "تعریف  گروه درآمد ها ", Function() My.Forms.income_moeen)
        menu_add(banks_menu, "چاپ لیست درآمد ها", Function() My.Forms.income_print)
        menu_add(banks_menu, "تعریف سال مالی", Function() My.Forms.finc_year_reg)
        menu_add(banks_menu, "محدودیت تعداد مشتری قابل تعریف طبق سطح برنامه", Function() My.Forms.price_limit)
    End Sub

    Private Sub reports_menu_build()
        menu_add(reports_menu, "گزارش کارکرد صندوق ها", Function() My.Forms.gh_sandoq_rep)
        menu_add(reports_menu, "گزارش صندوق", Function() My.Forms.sandoq_rep)
        menu_add(reports_menu, "تعداد اسناد صادره صندوق", Function() My.Forms.sandoq_asnad_list)
        menu_add(reports_menu, "گزارش جمع ریالی اسناد صادره صندوق های تعریف شده برنامه", Function() My.Forms.gh_sandoq_asnad_sum)
        menu_add(reports_menu, "گزارش سود و زیان موسسه", Function() My.Forms.gh_sandog_sood_rep)
        menu_add(reports_menu, "گزارش کلی کارکرد موسسه ( ترازنامه)", Function() My.Forms.gh_traznameh_rep)
        ' A new one: the balance sheet shows the default instance modally for its drill-down. Its Load reads the report
        ' kind from Tag; -1 leaves the kind to the user.
        menu_add(reports_menu, "گزارش عملکرد و فعالیت های روزانه", Function() New gh_common_rep With {.table_name = "gh_cu"}, -1)
        menu_add(reports_menu, "لیست فعالیت های روزانه انجام شده کاربران", Function() My.Forms.gh_rooznameh_rep)
        menu_add(reports_menu, "گزارش کارکرد بانک ها", Function() My.Forms.gh_bank_rep)
        ' The loans chart uses the default chart_rep instance with Tag 0.
        menu_add(reports_menu, "نمودار مقایسه ای ماهیانه وام های داده شده", Function() My.Forms.chart_rep, 0)
        ' The cash-box chart builds its own chart_rep with Tag 1. That lets both charts stay open
        ' side by side, and opening this one never retags the default instance that item 92 shows.
        menu_add(reports_menu, "نمودار مقایسه ای ماهیانه موجودی صندوق", Function() New chart_rep, 1)
    End Sub

    Private Sub cheque_menu_build()
        menu_add(cheque_menu, "چاپ  روی چک", Function() My.Forms.info_print)
        menu_add(cheque_menu, "تعریف دسته چک برای بانک های موجود", Function() My.Forms.cheque_info)
        menu_add(cheque_menu, "موعد چک ها", Function() My.Forms.moed_show_form)
        menu_add(cheque_menu, "موعد چک ها", Function() My.Forms.today_moed_show)
        menu_add(cheque_menu, "گزارش براساس نام  بانک", Function() My.Forms.rep_bank_rep)
        menu_add(cheque_menu, "گزارش براساس نام مشتری گیرنده چک", Function() My.Forms.rep_customer_rep)
        menu_add(cheque_menu, "گزارش براساس دسته چک", Function() My.Forms.rep_daste_check)
        menu_add(cheque_menu, "گزارش کارکرد بانک ها", Function() My.Forms.rep_gh_bank_rep)
        menu_add(cheque_menu, "ورود اطلاعات مشتریان", Function() My.Forms.info_archive)
        menu_add(cheque_menu, "تعریف اطلاعات بانک", Function() My.Forms.bank_info)
    End Sub

    Private Sub tools_menu_build()
        ' The converters below open the older databases that the data helpers read, each as its
        ' own screen.
        menu_add(tools_menu, "مبدل اطلاعات به نرم افزار صندوق قرض الحسنه", Function() My.Forms.importer)
        menu_add(tools_menu, "مبدل اطلاعات نسخه 4 به نسخه 2012", Function() My.Forms.db_importer_4)
        menu_add(tools_menu, "مبدل اطلاعات نسخه 5 به نسخه 2012", Function() My.Forms.db_importer_5)
        menu_add(tools_menu, "مبدل اطلاعات نسخه 4 یا 5 به نسخه 2012", Function() My.Forms.db_importer_4_5)
        menu_add(tools_menu, "تبدیل اطلاعات نسخه 2012 - 2011 - نسخه 5 جدید و 4 جدید  به نسخه 2014", Function() My.Forms.db_converter_2012)
    End Sub

    ' The desk screens list themselves in the windows menu.
    Public Sub side_menu_vb(ByVal f As Form, ByVal menu As ToolStripMenuItem)
        ' The entry takes the form's title at the time of the call, so a title changed later is
        ' not reflected in the menu.
        Dim item As New ToolStripMenuItem(f.Text)
        ' Clicking the entry activates that same form instance rather than making a new one.
        AddHandler item.Click, Sub() f.Activate()
        ' The entry is removed when its form closes, so the windows menu never points at a closed
        ' form. Calling this twice for one form adds two entries, and both are removed on close.
        AddHandler f.FormClosed, Sub() menu.DropDownItems.Remove(item)
        menu.DropDownItems.Add(item)
    End Sub

    ' Repeats the licence check; the program ends when it fails.
    Public Sub qeqwfdwd()
        ' The program ends only when the check returns False; otherwise this call has no effect.
        If Not New master().hle(0) Then Application.Exit()
    End Sub
End Class
