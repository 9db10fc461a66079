<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

' The products program's jobs, through its forms' default instances, against the MariaDB
' database that db_zentenix_mitania.sql makes. Product 901 has a picture; 902 has none.
Public Class tst_products_mitania
    Implements IDisposable

    ''' <summary>
    ''' Default form instances are reached through this object; setting one of its properties to
    ''' Nothing disposes that instance, so the next read builds a fresh form.
    ''' </summary>
    Private ReadOnly forms As Global.prj_zentenix_mitania.My.MyProject.MyForms = Global.prj_zentenix_mitania.My.MyProject.Forms
    ''' <summary>
    ''' A relative path resolves against the current directory; the tests expect the update screen
    ''' to load and delete product 901's picture at this same place.
    ''' </summary>
    Private ReadOnly picture_901 As String = "pictures/901.jpg"

    Public Sub New()
        ' Runs the cleanup first, so rows or a picture left by an interrupted run are removed
        ' before the inserts; each cleanup step also copes with nothing being there.
        Dispose()
        ' The test host, not the program, is the started executable: its folder is
        ' Application.StartupPath, where the update screen reads the default picture.
        IO.Directory.CreateDirectory(Application.StartupPath & "/pictures")
        ' Overwrite is on, so a copy left from a previous run doesn't throw.
        IO.File.Copy("pictures/defaultbag.png", Application.StartupPath & "/pictures/defaultbag.png", True)
        ' Seven values per row, in column order; 901's price of 12.5 is what the fill test expects
        ' back as "12.50".
        run_sql_command("INSERT INTO TBL_PRODUCT_MITANIA VALUES ('901', 'Test Bag', 12.5, 'Brand A', 'Green', 'A bag to test.', 3), ('902', 'Other Bag', 20, 'Brand B', 'Blue', 'No picture.', 7)")
        ' A 5 by 7 bitmap gives a size that the fill test can tell apart from whatever picture is
        ' shown for 902.
        Using picture As New Bitmap(5, 7)
            picture.Save(picture_901, Imaging.ImageFormat.Jpeg)
        End Using
    End Sub

    ''' <summary>
    ''' xUnit calls this after each test on a new instance; dropping both default forms makes every
    ''' test start from newly built screens.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        forms.frm_updateproduct_mitania = Nothing
        forms.frm_productdetails_mitania = Nothing
        run_sql_command("DELETE FROM TBL_PRODUCT_MITANIA WHERE FLD_PRODUCT_ID IN ('901', '902')")
        IO.File.Delete(picture_901)
    End Sub

    ''' <summary>
    ''' Goes through the products form's button, as a user would; DoEvents lets pending load and
    ''' show messages run before the update form is returned.
    ''' </summary>
    Private Function show_update_screen() As frm_updateproduct_mitania
        forms.frm_productdetails_mitania.Show()
        Application.DoEvents()
        forms.frm_productdetails_mitania.btn_update.PerformClick()
        Application.DoEvents()
        Return forms.frm_updateproduct_mitania
    End Function

    ''' <summary>
    ''' Reads the first cell of each row as a string; the tests treat it as the product id.
    ''' </summary>
    Private Shared Function ids(grid As DataGridView) As List(Of String)
        Return grid.Rows.Cast(Of DataGridViewRow).Select(Function(row) CStr(row.Cells(0).Value)).ToList()
    End Function

    ''' <summary>
    ''' The id must be in the grid: IndexOf gives -1 otherwise, and Rows(-1) throws.
    ''' </summary>
    Private Shared Sub click_row(form As frm_updateproduct_mitania, id As String)
        Dim index As Integer = ids(form.grd_product).IndexOf(id)
        form.grd_product.CurrentCell = form.grd_product.Rows(index).Cells(0)
        ' OnCellClick is protected, so it is invoked through reflection to raise the form's
        ' CellClick handler as a real click would; a grid has no PerformClick.
        GetType(DataGridView).GetMethod("OnCellClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(form.grd_product, {New DataGridViewCellEventArgs(0, index)})
    End Sub

    ' Clicks the button and answers each message box it opens; returns how many it opened.
    ' A form that fails to paint meanwhile fails the test.
    Private Shared Function click_answering(button As Button, answer As DialogResult) As Integer
        ' Message boxes already answered, so each counts once toward the returned total.
        Dim answered As New HashSet(Of Form)
        Dim thrown As Exception = Nothing
        ' Exceptions in message-loop callbacks, such as a failed paint, go to
        ' Application.ThreadException instead of the test; only the last one is kept.
        Dim record As Threading.ThreadExceptionEventHandler = Sub(sender, e) thrown = e.Exception
        AddHandler Application.ThreadException, record
        ' PerformClick blocks while a modal box runs its own loop; the timer still ticks inside
        ' that loop every 50 ms, which is how the box gets answered.
        Using timer As New Timer With {.Interval = 50}
            AddHandler timer.Tick, Sub()
                                       For Each open_form As Form In Application.OpenForms.Cast(Of Form).ToList()
                                           ' A form under a message box paints again, as on a screen.
                                           If open_form.GetType().Name <> "MessageBoxForm" Then
                                               open_form.Refresh()
                                           ElseIf answered.Add(open_form) Then
                                               ' Setting DialogResult closes the modal box; the set
                                               ' keeps a box that is still closing from being
                                               ' answered or counted again.
                                               open_form.DialogResult = answer
                                           End If
                                       Next
                                   End Sub
            timer.Start()
            button.PerformClick()
        End Using
        ' Removed before asserting, so a later test's exceptions aren't recorded into this
        ' closure.
        RemoveHandler Application.ThreadException, record
        Assert.Null(thrown)
        Return answered.Count
    End Function

    ''' <summary>
    ''' Nothing once the row is gone; SingleOrDefault throws if the id matched two rows.
    ''' </summary>
    Private Shared Function product_901() As DataRow
        Return run_sql_query("SELECT * FROM TBL_PRODUCT_MITANIA WHERE FLD_PRODUCT_ID = '901'").Rows.Cast(Of DataRow).SingleOrDefault()
    End Function

    <Fact>
    Public Sub products_form_lists_products_and_opens_the_update_screen()
        Dim update_form = show_update_screen()
        Assert.Contains("901", ids(forms.frm_productdetails_mitania.grd_product))
        Assert.False(forms.frm_productdetails_mitania.Visible)
        Assert.True(update_form.Visible)
        Assert.Contains("901", ids(update_form.grd_product))
        ' A picture is present before any row is clicked, so the screen loads one when it opens.
        Assert.NotNull(update_form.pic_product.BackgroundImage)
    End Sub

    <Fact>
    Public Sub clicking_a_row_fills_the_fields_and_shows_its_picture()
        Dim update_form = show_update_screen()
        click_row(update_form, "901")
        ' The id is expected in a label rather than a text box, and the price comes back with two
        ' decimals.
        Assert.Equal({"Test Bag", "12.50", "Brand A", "Green", "A bag to test.", "3", "901"},
                     {update_form.txt_name.Text, update_form.txt_price.Text, update_form.txt_brand.Text, update_form.txt_color.Text, update_form.txt_desc.Text, update_form.txt_qty.Text, update_form.lbl_id.Text})
        Assert.Equal(New Size(5, 7), update_form.pic_product.BackgroundImage.Size)
        click_row(update_form, "902")
        ' 902 has no file, so its picture must differ from 901's instead of being kept.
        Assert.NotEqual(New Size(5, 7), update_form.pic_product.BackgroundImage.Size)
    End Sub

    <Fact>
    Public Sub update_writes_the_fields_and_refreshes_both_grids()
        Dim update_form = show_update_screen()
        click_row(update_form, "901")
        ' An apostrophe checks that the name reaches the database intact through the statement
        ' text.
        update_form.txt_name.Text = "O'Neil"
        update_form.txt_price.Text = "15.25"
        update_form.txt_qty.Text = "4"
        click_answering(update_form.btn_update, DialogResult.OK)
        Dim row As DataRow = product_901()
        Assert.Equal({"O'Neil", "15.25", "4"}, {row("FLD_PRODUCT_NAME"), row("FLD_PRICE").ToString(), row("FLD_QUANTITY").ToString()})
        For Each grid In {forms.frm_productdetails_mitania.grd_product, update_form.grd_product}
            Assert.Equal("O'Neil", grid.Item(1, ids(grid).IndexOf("901")).Value)
        Next
        ' One concatenation asserts that both the id label and the name box are cleared after a
        ' successful update.
        Assert.Equal("", update_form.lbl_id.Text & update_form.txt_name.Text)
    End Sub

    <Fact>
    Public Sub update_writes_nothing_without_a_row_or_with_numbers_that_do_not_parse()
        Dim update_form = show_update_screen()
        ' No row has been clicked yet, so the update must write nothing and leave the typed name
        ' in place.
        update_form.txt_name.Text = "Changed"
        update_form.txt_price.Text = "1"
        update_form.txt_qty.Text = "1"
        click_answering(update_form.btn_update, DialogResult.OK)
        Assert.Equal("Changed", update_form.txt_name.Text)
        click_row(update_form, "901")
        update_form.txt_name.Text = "Changed"
        ' A comma decimal must be rejected, as must an empty quantity below; the stored name
        ' checked at the end shows none of the three clicks wrote.
        update_form.txt_price.Text = "12,50"
        click_answering(update_form.btn_update, DialogResult.OK)
        update_form.txt_price.Text = "12.50"
        update_form.txt_qty.Text = ""
        click_answering(update_form.btn_update, DialogResult.OK)
        Assert.Equal("Test Bag", product_901()("FLD_PRODUCT_NAME"))
    End Sub

    <Fact>
    Public Sub delete_asks_first_and_removes_the_row_and_its_picture()
        Dim update_form = show_update_screen()
        ' With no row selected, delete still asks exactly once, and the checks below show that the
        ' Yes removed nothing.
        Assert.Equal(1, click_answering(update_form.btn_delete, DialogResult.Yes))
        click_row(update_form, "901")
        click_answering(update_form.btn_delete, DialogResult.No)
        Assert.NotNull(product_901())
        Assert.True(IO.File.Exists(picture_901))
        ' Yes on a selected row removes the database row and the picture file, then both grids
        ' reload without 901.
        click_answering(update_form.btn_delete, DialogResult.Yes)
        Assert.Null(product_901())
        Assert.False(IO.File.Exists(picture_901))
        Assert.DoesNotContain("901", ids(forms.frm_productdetails_mitania.grd_product))
        Assert.DoesNotContain("901", ids(update_form.grd_product))
    End Sub

    <Fact>
    Public Sub back_hides_the_update_screen_and_shows_the_products_form()
        Dim update_form = show_update_screen()
        ' No DoEvents is needed here because Hide and Show change Visible at once.
        update_form.btn_back.PerformClick()
        Assert.False(update_form.Visible)
        Assert.True(forms.frm_productdetails_mitania.Visible)
    End Sub
End Class
