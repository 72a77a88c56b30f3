Imports System.Data.SqlServerCe
Imports System.IO

''' <summary>
''' One-time entry form for the company record. It inserts a single Company row and refuses to open
''' once a logo is stored.
''' </summary>
Public Class CompanyDetails
    Private mImageFile As Image
    ''' <summary>
    ''' Set only by the Search button, and only after the chosen file exists. Save reads the logo
    ''' bytes from this path, not from LogoTextBox.
    ''' </summary>
    Private mImageFilePath As String

    ''' <summary>
    ''' Lets the user choose the logo file. Cancel, a blank name or a missing file leaves the
    ''' earlier choice unchanged.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        'Sets the open file dialog for only bmp, gif and jpg
        OpenFileDialog1.Title = "Set Image File" 'Adds a title to the file dialog
        OpenFileDialog1.Filter = "Bitmap Files|*.bmp|Gif Files|*.gif|JPEG Files|*.jpg" 'Sets the file filter to those by default
        OpenFileDialog1.DefaultExt = "bmp"   'Sets the default to bmp
        ' FilterIndex counts from 1, so 1 selects the first pair, Bitmap Files.
        OpenFileDialog1.FilterIndex = 1 'Sets the default filter to bmp
        OpenFileDialog1.FileName = "" 'Sets the default filename to be nothing

        'show file dialog window to the user to select the image file
        'if the user pressed cancel button from file dialog window 
        'then dialog would return system.windows.forms.Dialogresult.Cancel, 
        'and we have to exit this event
        If OpenFileDialog1.ShowDialog() = Windows.Forms.DialogResult.Cancel Then 'If the user clicks upon the cancel button
            'user pressed cancel button so we have to comeout from this event
            Exit Sub 'Exit the code
        End If

        'we have the image file selected by the user, now obtain it's location 
        'using filename property 
        Dim imagefilepath As String = OpenFileDialog1.FileName

        If imagefilepath = "" Then 'If the filepath is blank
            'file path is nothing so we can not continue processing, 
            'so we comeout of this event
            Exit Sub
        End If

        'check if file exist
        If Not File.Exists(imagefilepath) Then 'If the file doesn't exist
            'file does not exist, so we can not continue, 
            'so we comeout of this event
            Exit Sub
        End If

        'looks like we have an image file, so show its path
        LogoTextBox.Text = imagefilepath  'Sets the text box to be the file name
        'store the file path in global variable which will be reused 
        'to save the image file later in the database
        mImageFilePath = imagefilepath
    End Sub

    ''' <summary>
    ''' Reads the logo file and inserts all fields as one new Company row.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        'Checks if there is an image result before it tries to save
        Try
            ' An empty logo box, or a logo not chosen with Search, stops the save before any file or database work.
            If LogoTextBox.Text = String.Empty OrElse mImageFilePath Is Nothing Then
                'If there is no image file, it will not save the data
                MessageBox.Show("Please add an image to be your logo", "Missing Values", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                Exit Sub
            End If
        Catch ex As Exception
            ' After this message, execution carries on to the file read below.
            MessageBox.Show(ex.Message.ToString, "File Test Error")
        End Try

        'reading the file to be saved in the database
        Dim fs As New FileStream(mImageFilePath.ToString, FileMode.Open)
        ' VB array bounds are upper indexes, so a 2048-byte file gives imgdata(2047), which holds
        ' 2048 elements.
        Dim imgdata(fs.Length() - 1) As Byte
        ' The whole file length is requested in a single Read call.
        fs.Read(imgdata, 0, fs.Length)
        fs.Close()

        'preview reader for image file
        mImageFile = Image.FromFile(mImageFilePath.ToString)
        ' Only the bytes in imgdata are inserted. The loaded image is not kept on the form.
        mImageFile.Dispose()
        mImageFile = Nothing

        'code to save file to database
        Dim dbcon As SqlCeConnection
        Dim connstr As String
        ' This opens its own connection to Accounts.sdf, separate from CompanyTableAdapter, so the
        ' insert does not go through AccountsDataSet.
        connstr = "Data Source=|DataDirectory|\Accounts.sdf"
        dbcon = New SqlCeConnection(connstr)

        'sql insert statement
        Dim insertSql As String
        ' Each @pN needs a matching parameter added below. @p1 to @p15 follow the text column
        ' order and @p16 carries the logo bytes.
        insertSql = "INSERT INTO [Company] ([Company Name], [Address 1], [Address 2], [Address 3], [Address 4], [Post Code], [Phone], [Fax], [Mobile], [Email], [Website], [Terms and Conditions], [Contact Name], [VAT Number], [Company Registration Number], [Logo]) VALUES (@p1, @p2, @p3, @p4, @p5, @p6, @p7, @p8, @p9, @p10, @p11, @p12, @p13, @p14, @p15, @p16)"

        'insert command, condition and parameters are added here
        Dim insertcmd As SqlCeCommand = New SqlCeCommand(insertSql, dbcon)
        'declare parameter and it's type
        Dim logoparam As SqlCeParameter = New SqlCeParameter("@p16", SqlDbType.Image)
        'set value for logo param
        logoparam.Value = imgdata
        'add logoparam to command
        insertcmd.Parameters.Add(logoparam)

        'declare parameter and it's type
        Dim param1 As SqlCeParameter = New SqlCeParameter("@p1", SqlDbType.NVarChar, 100)
        'set value for param1
        param1.Value = Company_NameTextBox.Text.ToString
        'add param1 to command
        insertcmd.Parameters.Add(param1)

        Dim param2 As SqlCeParameter = New SqlCeParameter("@p2", SqlDbType.NVarChar, 100)
        param2.Value = Address_1TextBox.Text.ToString
        insertcmd.Parameters.Add(param2)

        Dim param3 As SqlCeParameter = New SqlCeParameter("@p3", SqlDbType.NVarChar, 100)
        param3.Value = Address_2TextBox.Text.ToString
        insertcmd.Parameters.Add(param3)

        Dim param4 As SqlCeParameter = New SqlCeParameter("@p4", SqlDbType.NVarChar, 100)
        param4.Value = Address_3TextBox.Text.ToString
        insertcmd.Parameters.Add(param4)

        Dim param5 As SqlCeParameter = New SqlCeParameter("@p5", SqlDbType.NVarChar, 100)
        param5.Value = Address_4TextBox.Text.ToString
        insertcmd.Parameters.Add(param5)

        Dim param6 As SqlCeParameter = New SqlCeParameter("@p6", SqlDbType.NVarChar, 100)
        param6.Value = Post_CodeTextBox.Text.ToString
        insertcmd.Parameters.Add(param6)

        Dim param7 As SqlCeParameter = New SqlCeParameter("@p7", SqlDbType.NVarChar, 100)
        param7.Value = PhoneTextBox.Text.ToString
        insertcmd.Parameters.Add(param7)

        Dim param8 As SqlCeParameter = New SqlCeParameter("@p8", SqlDbType.NVarChar, 100)
        param8.Value = FaxTextBox.Text.ToString
        insertcmd.Parameters.Add(param8)

        Dim param9 As SqlCeParameter = New SqlCeParameter("@p9", SqlDbType.NVarChar, 100)
        param9.Value = MobileTextBox.Text.ToString
        insertcmd.Parameters.Add(param9)

        Dim param10 As SqlCeParameter = New SqlCeParameter("@p10", SqlDbType.NVarChar, 100)
        param10.Value = EmailTextBox.Text.ToString
        insertcmd.Parameters.Add(param10)

        Dim param11 As SqlCeParameter = New SqlCeParameter("@p11", SqlDbType.NVarChar, 100)
        param11.Value = WebsiteTextBox.Text.ToString
        insertcmd.Parameters.Add(param11)

        Dim param12 As SqlCeParameter = New SqlCeParameter("@p12", SqlDbType.NVarChar, 100)
        param12.Value = Terms_and_ConditionsTextBox.Text.ToString
        insertcmd.Parameters.Add(param12)

        Dim param13 As SqlCeParameter = New SqlCeParameter("@p13", SqlDbType.NVarChar, 100)
        param13.Value = Contact_NameTextBox.Text.ToString
        insertcmd.Parameters.Add(param13)

        Dim param14 As SqlCeParameter = New SqlCeParameter("@p14", SqlDbType.NVarChar, 100)
        param14.Value = VAT_NumberTextBox.Text.ToString
        insertcmd.Parameters.Add(param14)

        Dim param15 As SqlCeParameter = New SqlCeParameter("@p15", SqlDbType.NVarChar, 100)
        param15.Value = Company_Registration_NumberTextBox.Text.ToString
        insertcmd.Parameters.Add(param15)

        Try
            'open sql connection
            dbcon.Open()
            'execute command
            insertcmd.ExecuteNonQuery()

            'close connection
            dbcon.Close()

            'Message to tell user about successful insert
            MessageBox.Show("You have succesfully created your company details. If you need to change them please use the update link.", "Details Created")
        Catch ex As Exception
            ' Every failure in the open or insert is reported with its own message, and the form
            ' stays open.
            insertcmd.Dispose()
            dbcon.Close()
            MessageBox.Show(ex.Message.ToString, "Data Error")
            Exit Sub
        End Try

        ' The Category form is shown only after a successful insert.
        Me.Close()
        Category.Show()
    End Sub

    Private Sub CompanyDetails_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'Loads the data into the dataset on the forms load
        Me.CompanyTableAdapter.Fill(Me.AccountsDataSet.Company)

        'Opens the form only if there are no current details have been entered
        Try
            ' LogoTextBox is bound to the Logo column of the Company rows just filled, so a
            ' non-empty box means a record with a logo is already stored. A row whose Logo is
            ' empty leaves the box blank and the form stays open.
            If LogoTextBox.Text <> String.Empty Then
                MessageBox.Show("You have already created your details. To update them please go to the Update area", "Error", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                Me.Close()
                Exit Sub
            Else : GoTo Done

            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message.ToString, "Error")
        End Try

' Both the empty-logo branch and a caught exception end here with the form open.
Done:
    End Sub
End Class
