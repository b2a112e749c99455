' Choosing a loan request's status: the caller selects the current one in ComboBox1 and reads ComboBox1.Text on OK.
Public Class vam_request_st_list

End Class
