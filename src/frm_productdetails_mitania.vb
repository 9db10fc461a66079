''' <summary>
''' Fills its grid with every product row on load; the update button hides this form and shows the
''' update screen's default instance.
''' </summary>
Public Class frm_productdetails_mitania
    Private Sub frm_productdetails_mitania_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        refresh_grid()
    End Sub
    Public Sub refresh_grid()
        grd_product.DataSource = run_sql_query("SELECT * FROM TBL_PRODUCT_MITANIA")
    End Sub
    Private Sub btn_update_Click(sender As Object, e As EventArgs) Handles btn_update.Click
        Me.Hide()
        frm_updateproduct_mitania.Show()
    End Sub
End Class
