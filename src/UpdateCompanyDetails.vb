' Edits the single company record kept in the local Accounts.sdf database. On load, the Company
' table is filled through the table adapter, and an empty company name box is taken to mean no
' details exist yet, so the form warns and closes. On the button click, an UPDATE is built from
' the text boxes and run against the row whose company name matches. The form closes only if that
' statement succeeds.
Imports System.Data.SqlServerCe
Imports System

Public Class UpdateCompanyDetails
    Dim mImageFile As Image
    Dim mImageFilePath As String

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        Dim myConnection As SqlCeConnection


        ' Company Name is only the WHERE key and is never changed here. If no row matches, no row
        ' is changed, yet the success message still appears because the affected-row count is not
        ' checked.
        Dim myUpdateQuery As String = "UPDATE [Company] SET [Address 1] = @p2, [Address 2] = @p3, [Address 3] = @p4, [Address 4] = @p5, [Post Code] = @p6, [Phone] = @p7, [Fax] = @p8, [Mobile] = @p9, [Email] = @p10, [Website] = @p11, [Terms and Conditions] = @p12, [Contact Name] = @p13, [VAT Number] = @p14, [Company Registration Number] = @p15 WHERE (([Company Name] = @p16))"

        ' |DataDirectory| is expanded by ADO.NET from the application domain's DataDirectory
        ' setting, so the path depends on how the host sets that value.
        Dim conString As String = "Data Source=|DataDirectory|\Accounts.sdf"
        myConnection = New SqlCeConnection(conString)


        Dim myCommand As New SqlCeCommand(myUpdateQuery, myConnection)

        ' Every parameter is declared NVarChar with size 100, including the terms and conditions
        ' field.
        Dim p2 As New SqlCeParameter("@p2", SqlDbType.NVarChar, 100)
        p2.Value = Address_1TextBox.Text.ToString
        myCommand.Parameters.Add(p2)

        Dim p3 As New SqlCeParameter("@p3", SqlDbType.NVarChar, 100)
        p3.Value = Address_2TextBox.Text.ToString
        myCommand.Parameters.Add(p3)

        Dim p4 As New SqlCeParameter("@p4", SqlDbType.NVarChar, 100)
        p4.Value = Address_3TextBox.Text.ToString
        myCommand.Parameters.Add(p4)

        Dim p5 As New SqlCeParameter("@p5", SqlDbType.NVarChar, 100)
        p5.Value = Address_4TextBox.Text.ToString
        myCommand.Parameters.Add(p5)

        Dim p6 As New SqlCeParameter("@p6", SqlDbType.NVarChar, 100)
        p6.Value = Post_CodeTextBox.Text.ToString
        myCommand.Parameters.Add(p6)

        Dim p7 As New SqlCeParameter("@p7", SqlDbType.NVarChar, 100)
        p7.Value = PhoneTextBox.Text.ToString
        myCommand.Parameters.Add(p7)

        Dim p8 As New SqlCeParameter("@p8", SqlDbType.NVarChar, 100)
        p8.Value = FaxTextBox.Text.ToString
        myCommand.Parameters.Add(p8)

        Dim p9 As New SqlCeParameter("@p9", SqlDbType.NVarChar, 100)
        p9.Value = MobileTextBox.Text.ToString
        myCommand.Parameters.Add(p9)

        Dim p10 As New SqlCeParameter("@p10", SqlDbType.NVarChar, 100)
        p10.Value = EmailTextBox.Text.ToString
        myCommand.Parameters.Add(p10)


        Dim p11 As New SqlCeParameter("@p11", SqlDbType.NVarChar, 100)
        p11.Value = WebsiteTextBox.Text.ToString
        myCommand.Parameters.Add(p11)

        Dim p12 As New SqlCeParameter("@p12", SqlDbType.NVarChar, 100)
        p12.Value = Terms_and_ConditionsTextBox.Text.ToString
        myCommand.Parameters.Add(p12)

        Dim p13 As New SqlCeParameter("@p13", SqlDbType.NVarChar, 100)
        p13.Value = Contact_NameTextBox.Text.ToString
        myCommand.Parameters.Add(p13)

        Dim p14 As New SqlCeParameter("@p14", SqlDbType.NVarChar, 100)
        p14.Value = VAT_NumberTextBox.Text.ToString
        myCommand.Parameters.Add(p14)

        Dim p15 As New SqlCeParameter("@p15", SqlDbType.NVarChar, 100)
        p15.Value = Company_Registration_NumberTextBox.Text.ToString
        myCommand.Parameters.Add(p15)

        ' The key value comes from the name box, so editing that box changes which row is targeted
        ' rather than renaming the company.
        Dim p16 As New SqlCeParameter("@p16", SqlDbType.NVarChar, 100)
        p16.Value = Company_NameTextBox.Text.ToString
        myCommand.Parameters.Add(p16)

        ' Open and execute share one Try. On failure, the Catch closes the connection and returns,
        ' leaving the form open so the user can correct the input.
        Try

            myConnection.Open()
            myCommand.ExecuteNonQuery()
            myConnection.Close()
            MessageBox.Show("Your details have been updated", "Company Details")

        Catch ex As Exception
            'Occurs if there are any difficulties in executing the SQL statement
            MessageBox.Show(ex.Message.ToString, "Data Error")
            myConnection.Close()
            Return
        End Try
        ' This is reached only after a successful update.
        Close()
    End Sub

    Private Sub UpdateCompanyDetails_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        ' Fill runs outside the Try, so an error while loading the table is not handled by this
        ' method.
        Me.CompanyTableAdapter.Fill(Me.AccountsDataSet.Company)
        Try
            ' An empty name box after the fill is treated as no saved company, and the form closes
            ' before it can be used.
            If Company_NameTextBox.Text = String.Empty Then
                MessageBox.Show("You have not created your details yet. To create them please click on the Create link", "Error", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                Close()
                Return
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message.ToString, "Error")
        End Try

    End Sub

End Class
