' Lets a user pick a product row from a grid, edit its fields, and update or delete that row in
' TBL_PRODUCT_MITANIA. Clicking a cell copies the row's columns into the text boxes and records
' its id in current_id, which both the update and delete handlers require. After a change, both
' handlers refresh this grid and the product details form's grid, then clear the fields, which
' resets current_id. Text values have their single quotes doubled before being spliced into the
' SQL.
Imports System.Globalization

Public Class frm_updateproduct_mitania
    ''' <summary>
    ''' Built from the startup folder, and shown on load, after clearing, and when a product picture
    ''' fails to load.
    ''' </summary>
    Dim defaultpicture As String = Application.StartupPath & "\pictures\defaultbag.png"
    ''' <summary>
    ''' Empty means no product is selected; VB string comparison treats Nothing as equal to "", so
    ''' the checks also hold before any click.
    ''' </summary>
    Dim current_id As String
    Private Sub frm_updateproduct_mitania_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        refresh_grid()
        get_image(pic_product, defaultpicture)
    End Sub
    Private Sub refresh_grid()
        grd_product.DataSource = run_sql_query("SELECT * FROM TBL_PRODUCT_MITANIA")
    End Sub
    Private Sub get_current_id()
        ' Columns are read by position (0 id, 1 name, 2 price, 3 brand, 4 color, 5 description, 6
        ' quantity), so this depends on the column order returned by SELECT *.
        Dim current_row As Integer = grd_product.CurrentRow.Index
        current_id = grd_product.Item(0, current_row).Value
        txt_name.Text = grd_product.Item(1, current_row).Value
        ' Price is shown rounded to two places, e.g. 12.3456 becomes 12.35.
        txt_price.Text = Math.Round(grd_product.Item(2, current_row).Value, 2)
        txt_brand.Text = grd_product.Item(3, current_row).Value
        txt_color.Text = grd_product.Item(4, current_row).Value
        txt_desc.Text = grd_product.Item(5, current_row).Value
        txt_qty.Text = grd_product.Item(6, current_row).Value
        lbl_id.Text = current_id
        Try
            ' A relative path, resolved against the working directory rather than the startup
            ' folder; any exception falls back to the default picture.
            get_image(pic_product, "pictures/" & current_id & ".jpg")
        Catch ex As Exception
            get_image(pic_product, defaultpicture)
        End Try
    End Sub
    Private Sub grd_product_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles grd_product.CellClick
        get_current_id()
    End Sub
    Private Function generate_id() As String
        Dim lastid As String = run_sql_query("SELECT MAX(FLD_PRODUCT_ID + 0) AS LASTID FROM TBL_PRODUCT_MITANIA").Rows(0)("LASTID")
        Dim newid As String = lastid + 1
        Return newid
    End Function
    Private Function sql_text(value As String) As String
        If value Is Nothing Then Return ""
        ' Doubling quotes keeps a value like O'Neil inside its SQL literal as O''Neil; Nothing
        ' becomes an empty string.
        Return value.Replace("'", "''")
    End Function
    Private Sub clear_fields()
        current_id = ""
        lbl_id.Text = ""
        txt_name.Text = ""
        txt_price.Text = ""
        txt_brand.Text = ""
        txt_color.Text = ""
        txt_desc.Text = ""
        txt_qty.Text = ""
        get_image(pic_product, defaultpicture)
    End Sub
    Private Sub btn_back_Click(sender As Object, e As EventArgs) Handles btn_back.Click
        Me.Hide()
        frm_productdetails_mitania.Show()
    End Sub

    Private Sub btn_update_Click(sender As Object, e As EventArgs) Handles btn_update.Click
        If current_id = "" Then
            MsgBox("Please select a Product first.")
        Else
            Dim price As Double
            Dim quantity As Double
            ' Invariant parsing means "12.50" is accepted in any locale, while "12,50" fails under
            ' NumberStyles.Float and shows the message.
            If Not Double.TryParse(txt_price.Text, NumberStyles.Float, CultureInfo.InvariantCulture, price) OrElse Not Double.TryParse(txt_qty.Text, NumberStyles.Float, CultureInfo.InvariantCulture, quantity) Then
                MsgBox("Please enter a valid price and quantity.")
                Return
            End If
            ' Numbers are written back with invariant formatting so the SQL always uses a dot
            ' decimal.
            run_sql_command("UPDATE TBL_PRODUCT_MITANIA SET FLD_PRODUCT_NAME = '" & sql_text(txt_name.Text) & "', FLD_PRICE = " & price.ToString(CultureInfo.InvariantCulture) & ", FLD_BRAND = '" & sql_text(txt_brand.Text) & "', FLD_COLOR = '" & sql_text(txt_color.Text) & "', FLD_DESCRIPTION = '" & sql_text(txt_desc.Text) & "', FLD_QUANTITY = " & quantity.ToString(CultureInfo.InvariantCulture) & " WHERE FLD_PRODUCT_ID = '" & sql_text(current_id) & "'")
            ' Keeps the details form's grid in step with the changed row.
            frm_productdetails_mitania.refresh_grid()
            Beep()
            MsgBox("You have successfully updated Product """ & current_id & """.")
            refresh_grid()
            ' Resets current_id, so another row must be clicked before the next update or delete.
            clear_fields()
        End If

    End Sub

    Private Sub btn_delete_Click(sender As Object, e As EventArgs) Handles btn_delete.Click
        If current_id = "" Then
            MsgBox("Please select a Product first.")
        Else
            Dim response As MsgBoxResult
            response = MsgBox("Are you sure you would like to delete Product """ & current_id & """?", MsgBoxStyle.YesNo)
            ' Any answer but Yes leaves the record untouched.
            If response = MsgBoxResult.Yes Then
                run_sql_command("DELETE FROM TBL_PRODUCT_MITANIA WHERE FLD_PRODUCT_ID='" & sql_text(current_id) & "'")
                frm_productdetails_mitania.refresh_grid()
                Dim product_image_path As String = "pictures/" & current_id & ".jpg"
                If (System.IO.File.Exists(product_image_path) = True) Then
                    ' The picture box's image is disposed before the delete, since an image still
                    ' open on that file could keep it from being removed, and taken out of the box,
                    ' which would otherwise fail to paint it.
                    pic_product.BackgroundImage.Dispose()
                    pic_product.BackgroundImage = Nothing
                    System.IO.File.Delete(product_image_path)
                End If
                Beep()
                MsgBox("The record of Product """ & current_id & """ has been successfully deleted.")
                ' Runs after the message because that message still reads current_id.
                clear_fields()
                refresh_grid()
            End If
        End If
    End Sub
End Class
