Imports System.Drawing
Imports System.Drawing.Imaging
Imports System.IO
Imports Accounts

''' <summary>The company's own details (create, a refused second create, update) and the lists kept on the Admin
''' screens: customer categories, VAT rates and income tax bands.</summary>
Public Class CompanyTests
    Inherits AppTest

    ''' <summary>A small real image, as a user's logo file.</summary>
    Private Function WriteLogo() As String
        ' The file lands in the test's own folder, so Dispose removes it together with the
        ' database when it deletes that folder.
        Dim logo As String = Path.Combine(Folder, "logo.bmp")
        ' Four by four pixels with one set is enough for a valid BMP the program can load as an
        ' image, and the tests later compare stored bytes with this exact file.
        Using picture As New Bitmap(4, 4)
            picture.SetPixel(1, 1, Color.Red)
            picture.Save(logo, ImageFormat.Bmp)
        End Using
        Return logo
    End Function

    ''' <summary>Answers the next file dialog as a user does: in its file name box types the folder and presses Open,
    ''' then types the file's name and presses Open. It lets the dialog settle about 1.5 s before each step: pressed
    ''' at once, Open waits on the thumbnail thread that Mono's dialog starts for its folder, which waits on the UI
    ''' thread, and the test hangs.</summary>
    Private Shared Sub ChooseFileInTheNextDialog(ByVal fileName As String)
        ' Two steps: first the folder, so the dialog moves into it, then the bare name; for a logo
        ' at Folder/logo.bmp they are Folder and "logo.bmp".
        Dim steps As String() = {Path.GetDirectoryName(fileName), Path.GetFileName(fileName)}
        ' Captured by the Tick lambda, so it carries from tick to tick; it counts the steps
        ' already typed and indexes the next one.
        Dim done As Integer = 0
        ' A Windows Forms timer, as its Tick event shows: started inside Ui on the UI thread, its
        ' ticks are handled by the modal dialog's own message loop while the click that opened the
        ' dialog is still waiting.
        Dim watch As New Timer() With {.Interval = 1500}
        AddHandler watch.Tick,
            Sub()
                ' A tick before the dialog is visible returns without using a step, so the first
                ' step waits until the dialog is up.
                Dim dialog As Form = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(f) f.GetType().Name = "DialogForm" AndAlso f.Visible)
                If dialog Is Nothing Then Return
                Dim label As Label = dialog.Controls.OfType(Of Label)().First(Function(l) l.Text = "File name:")
                ' The name box is the combo box whose Top equals the label's, that is, the one on
                ' the "File name:" row.
                Dim nameBox As ComboBox = dialog.Controls.OfType(Of ComboBox)().First(Function(c) c.Top = label.Top)
                Dim open As Button = dialog.Controls.OfType(Of Button)().First(Function(b) b.Text = "Open")
                nameBox.Text = steps(done)
                done += 1
                ' After the second step the timer is disposed, so no later tick can read steps(2),
                ' which is past the end of the array.
                If done = steps.Length Then watch.Dispose()
                open.PerformClick()
            End Sub
        watch.Start()
    End Sub

    ''' <summary>Types into a grid cell as a user does: clicks the cell, types, and leaves it. After Add new the row to
    ''' type into is the one it made current.</summary>
    Private Shared Sub TypeInCell(ByVal grid As DataGridView, ByVal row As Integer, ByVal column As Integer, ByVal text As String)
        ' Setting CurrentCell moves the grid to that row first, so the edit goes into the intended
        ' record.
        grid.CurrentCell = grid.Rows(row).Cells(column)
        ' BeginEdit returns False when no edit can start, such as on a read-only cell; the assert
        ' then fails with a clear message before EditingControl is used.
        Assert.True(grid.BeginEdit(True), "The cell cannot be typed into")
        grid.EditingControl.Text = text
        ' EndEdit commits the editing control's text to the cell and its bound row, as leaving the
        ' cell would.
        grid.EndEdit()
    End Sub

    ''' <summary>
    ''' My.Forms hands back the same StartPage instance until it is disposed; Pump lets the events
    ''' queued by Show run before the caller clicks anything.
    ''' </summary>
    Private Function OpenStartPage() As StartPage
        Dim page As StartPage = Forms.StartPage
        page.Show()
        Pump()
        Return page
    End Function

    <Fact>
    Public Sub CreatingTheDetailsWithALogoStoresOneCompanyAndOpensCategory()
        ' The logo is written before the form opens, so the file exists when the dialog looks for
        ' it.
        Dim logo As String = WriteLogo()
        Ui(Sub()
               OpenStartPage().CreateToolStripMenuItem.PerformClick()
               Pump()
               Dim form As CompanyDetails = OpenForm(Of CompanyDetails)()
               Type(form.Company_NameTextBox, "Acme Ltd")
               Type(form.Address_1TextBox, "1 High Street")
               Type(form.Address_2TextBox, "Old Town")
               Type(form.Address_3TextBox, "Leeds")
               Type(form.Address_4TextBox, "West Yorkshire")
               Type(form.Post_CodeTextBox, "LS1 1AA")
               Type(form.PhoneTextBox, "0113 000 0000")
               Type(form.FaxTextBox, "0113 000 0001")
               Type(form.MobileTextBox, "07700 900000")
               Type(form.EmailTextBox, "info@acme.example")
               Type(form.WebsiteTextBox, "www.acme.example")
               Type(form.Terms_and_ConditionsTextBox, "30 days")
               Type(form.Contact_NameTextBox, "Ann Smith")
               Type(form.VAT_NumberTextBox, "GB123456789")
               Type(form.Company_Registration_NumberTextBox, "01234567")
               ' Armed before Button2 is clicked: that click shows the modal file dialog and
               ' returns only once the timer's ticks have answered it, after which LogoTextBox
               ' holds the chosen path.
               ChooseFileInTheNextDialog(logo)
               form.Button2.PerformClick()
               Assert.Equal(logo, form.LogoTextBox.Text)
               form.Button1.PerformClick()
               Pump()
               ' The details form must have closed and Category opened in its place once the save
               ' succeeded.
               Assert.Null(OpenForm(Of CompanyDetails)())
               Assert.NotNull(OpenForm(Of Accounts.Category)())
           End Sub)
        ' Single fails unless exactly one Company row exists, so a save that wrote two rows fails
        ' here.
        Dim company As DataRow = Query("SELECT * FROM Company").Rows.Cast(Of DataRow)().Single()
        ' Columns 1 to 15 are read in table order, skipping column 0; the expected values follow
        ' the order of the Type calls, so this relies on the Company table declaring these columns
        ' in that order.
        Assert.Equal({"Acme Ltd", "1 High Street", "Old Town", "Leeds", "West Yorkshire", "LS1 1AA", "0113 000 0000",
                      "0113 000 0001", "07700 900000", "info@acme.example", "www.acme.example", "30 days", "Ann Smith",
                      "GB123456789", "01234567"},
                     Enumerable.Range(1, 15).Select(Function(i) CStr(company(i))).ToArray())
        ' The Logo column must hold the file's bytes unchanged, compared byte for byte.
        Assert.Equal(File.ReadAllBytes(logo), CType(company("Logo"), Byte()))
        ' Assert.Single also proves that exactly one message box was shown.
        Assert.StartsWith("You have succesfully created your company details", Assert.Single(Shown))
    End Sub

    <Fact>
    Public Sub SaveWithAnEmptyOrTypedLogoBoxWarnsAndStoresNothing()
        Dim logo As String = WriteLogo()
        Ui(Sub()
               OpenStartPage().Button9.PerformClick()
               Pump()
               Dim form As CompanyDetails = OpenForm(Of CompanyDetails)()
               Type(form.Company_NameTextBox, "Acme Ltd")
               ' The first save is tried with the logo box still empty.
               form.Button1.PerformClick()
               Pump()
               ' A real file's path typed into the box rather than chosen in the dialog is refused
               ' the same way, so the second save gives the same warning.
               Type(form.LogoTextBox, logo)
               form.Button1.PerformClick()
               Pump()
               ' Assert.Same shows that the form stayed open as the same instance after both
               ' refusals.
               Assert.Same(form, OpenForm(Of CompanyDetails)())
           End Sub)
        Assert.Equal({"Please add an image to be your logo", "Please add an image to be your logo"}, Shown)
        ' COUNT(*) comes back from SQLite as a 64-bit integer, so the expected value is 0L; a
        ' boxed Integer 0 would not equal it.
        Assert.Equal(0L, Scalar("SELECT COUNT(*) FROM Company"))
    End Sub

    <Fact>
    Public Sub OpeningCreateOnceACompanyWithALogoIsStoredSaysSoAndCloses()
        ' Query runs the INSERT as well; the empty table it returns is ignored.
        Query("INSERT INTO Company ([Company Name], Logo) VALUES ('Acme Ltd', @p0)", File.ReadAllBytes(WriteLogo()))
        Ui(Sub()
               OpenStartPage().CreateToolStripMenuItem.PerformClick()
               Pump()
               ' With a company already stored, Create shows its message and leaves no details
               ' form open.
               Assert.Null(OpenForm(Of CompanyDetails)())
           End Sub)
        Assert.StartsWith("You have already created your details", Assert.Single(Shown))
    End Sub

    <Fact>
    Public Sub UpdatingTheDetailsShowsTheStoredCompanyAndSavesTheEditsToIt()
        ' Only some columns are filled; the rest stay NULL, so loading the form must cope with
        ' empty fields.
        Query("INSERT INTO Company ([Company Name], [Address 1], [Post Code], Phone, Email, [VAT Number], Logo) " &
              "VALUES ('Acme Ltd', '1 High Street', 'LS1 1AA', '0113 000 0000', 'info@acme.example', 'GB123456789', @p0)",
              File.ReadAllBytes(WriteLogo()))
        Ui(Sub()
               OpenStartPage().UpdateToolStripMenuItem.PerformClick()
               Pump()
               Dim form As UpdateCompanyDetails = OpenForm(Of UpdateCompanyDetails)()
               Assert.Equal("Acme Ltd", form.Company_NameTextBox.Text)
               Assert.Equal("1 High Street", form.Address_1TextBox.Text)
               Assert.Equal("LS1 1AA", form.Post_CodeTextBox.Text)
               ' The stored logo bytes must load back as an image in the picture box.
               Assert.NotNull(form.LogoPictureBox.Image)
               Type(form.Address_1TextBox, "2 Park Row")
               Type(form.Address_2TextBox, "City Centre")
               Type(form.PhoneTextBox, "0113 111 1111")
               Type(form.Contact_NameTextBox, "Bob Jones")
               form.Button1.PerformClick()
               Pump()
               Assert.Null(OpenForm(Of UpdateCompanyDetails)())
           End Sub)
        Dim company As DataRow = Query("SELECT * FROM Company").Rows.Cast(Of DataRow)().Single()
        Assert.Equal("2 Park Row", company("Address 1"))
        Assert.Equal("City Centre", company("Address 2"))
        Assert.Equal("0113 111 1111", company("Phone"))
        Assert.Equal("Bob Jones", company("Contact Name"))
        ' Post Code and Email were not edited, so they must keep their stored values through the
        ' save.
        Assert.Equal("LS1 1AA", company("Post Code"))
        Assert.Equal("info@acme.example", company("Email"))
        Assert.Equal("Your details have been updated", Assert.Single(Shown))
    End Sub

    <Fact>
    Public Sub CategoriesAddedAndSavedAreListedInAddCustomer()
        Ui(Sub()
               Dim page As StartPage = OpenStartPage()
               page.CustomerCategoriesToolStripMenuItem.PerformClick()
               Pump()
               Dim form As Accounts.Category = OpenForm(Of Accounts.Category)()
               For Each name As String In {"Retail", "Trade", "Wholesale"}
                   ' After Add new, the binding source's Position is the new row, and TypeInCell
                   ' uses it as the grid row, which holds while the grid is not sorted.
                   form.BindingNavigatorAddNewItem.PerformClick()
                   TypeInCell(form.CategoryDataGridView, form.CategoryBindingSource.Position, 0, name)
               Next
               ' One save writes all three new rows together.
               form.CategoryBindingNavigatorSaveItem.PerformClick()
               form.Close()
               page.Button1.PerformClick()
               Pump()
               Dim customer As AddCustomer = OpenForm(Of AddCustomer)()
               ' The new customer row is needed before the category list is checked.
               customer.BindingNavigatorAddNewItem.PerformClick()
               Assert.Equal({"Retail", "Trade", "Wholesale"},
                            customer.CategoryComboBox.Items.Cast(Of DataRowView)().Select(Function(r) CStr(r("Category Name"))).ToArray())
           End Sub)
        ' Ordering by CategoryID gives the entry order as long as IDs rise with each insert.
        Assert.Equal({"Retail", "Trade", "Wholesale"},
                     Query("SELECT [Category Name] FROM Category ORDER BY CategoryID").Rows.Cast(Of DataRow)().Select(Function(r) CStr(r(0))).ToArray())
        ' No message box may appear anywhere in this flow.
        Assert.Empty(Shown)
    End Sub

    <Fact>
    Public Sub VATRatesAddedAndChangedAreSavedAndListedInCreateInvoice()
        Ui(Sub()
               Dim page As StartPage = OpenStartPage()
               page.VATRatesToolStripMenuItem.PerformClick()
               Pump()
               Dim form As VATRates = OpenForm(Of VATRates)()
               For Each rate As String In {"20", "5", "0"}
                   form.BindingNavigatorAddNewItem.PerformClick()
                   TypeInCell(form.VATRatesDataGridView, form.VATRatesBindingSource.Position, 0, rate)
               Next
               form.VATRatesBindingNavigatorSaveItem.PerformClick()
               form.Close()
               ' Reopening shows the rates as they were saved; row 1 is the second rate entered,
               ' so {20, 5, 0} becomes {20, 17.5, 0} after the edit.
               page.VATRatesToolStripMenuItem.PerformClick()
               Pump()
               form = OpenForm(Of VATRates)()
               TypeInCell(form.VATRatesDataGridView, 1, 0, "17.5")
               form.VATRatesBindingNavigatorSaveItem.PerformClick()
               form.Close()
               page.Button2.PerformClick()
               Pump()
               ' The invoice form's list must show the edited rates in the same order.
               Assert.Equal({20D, 17.5D, 0D},
                            OpenForm(Of CreateInvoice)().VATListBox.Items.Cast(Of DataRowView)().Select(Function(r) CDec(r("VAT Rate"))).ToArray())
           End Sub)
        Assert.Equal({20.0, 17.5, 0.0},
                     Query("SELECT [VAT Rate] FROM VATRates ORDER BY VatRateID").Rows.Cast(Of DataRow)().Select(Function(r) CDbl(r(0))).ToArray())
        Assert.Empty(Shown)
    End Sub

    <Fact>
    Public Sub IncomeTaxBandsAddedFromAddCustomerAreStoredInTaxBandings()
        Ui(Sub()
               OpenStartPage().Button1.PerformClick()
               Pump()
               OpenForm(Of AddCustomer)().IncomeTaxBandingsToolStripMenuItem.PerformClick()
               Pump()
               Dim form As IncomeTaxBandings = OpenForm(Of IncomeTaxBandings)()
               For Each band As String() In {({"12570", "0"}), ({"50270", "20"}), ({"125140", "40"})}
                   form.BindingNavigatorAddNewItem.PerformClick()
                   ' Both cells of a band are typed into the same new row, since Position stays on
                   ' it between the two calls.
                   TypeInCell(form.Tax_BandingsDataGridView, form.Tax_BandingsBindingSource.Position, 0, band(0))
                   TypeInCell(form.Tax_BandingsDataGridView, form.Tax_BandingsBindingSource.Position, 1, band(1))
               Next
               form.Tax_BandingsBindingNavigatorSaveItem.PerformClick()
           End Sub)
        ' Ordering by [Up to] checks the stored values without depending on the order the rows
        ' were saved in.
        Dim bands As DataTable = Query("SELECT [Up to], [Tax Rate] FROM [Tax Bandings] ORDER BY [Up to]")
        Assert.Equal({12570.0, 50270.0, 125140.0}, bands.Rows.Cast(Of DataRow)().Select(Function(r) CDbl(r(0))).ToArray())
        Assert.Equal({0L, 20L, 40L}, bands.Rows.Cast(Of DataRow)().Select(Function(r) CLng(r(1))).ToArray())
        ' Saving the bands must not show any message box.
        Assert.Empty(Shown)
    End Sub
End Class
