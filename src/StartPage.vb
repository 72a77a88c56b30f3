''' <summary>
''' Serves as the application's hub form: its menu items and numbered buttons open the other forms
''' through their default instances, and several forms can be reached both from a menu item and from
''' a button. Before the form is first shown, its Load handler enforces a seven-day trial. On the
''' first run it writes the current date and time to a text file on the C: drive. On later runs it
''' reads that timestamp back and compares it with the current time. Once seven days have passed, it
''' asks for a password up to three times and closes the application on cancel or after three wrong
''' entries.
''' </summary>
Public Class StartPage

    ''' <summary>
    ''' Using the form's class name refers to its default instance, so repeated clicks reuse the
    ''' same open form rather than creating a new one each time, until that form is closed.
    ''' </summary>
    Private Sub AddAProspectToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AddAProspectToolStripMenuItem.Click
        AddCustomer.Show()
    End Sub

    Private Sub FindACustomerToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FindACustomerToolStripMenuItem.Click
        FindCustomer.Show()
    End Sub

    Private Sub DiaryToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Diary.Show()
    End Sub

    Private Sub DeleteACustomerToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DeleteACustomerToolStripMenuItem.Click
        DeleteCustomer.Show()
    End Sub

    ''' <summary>
    ''' Despite this menu item's name, the code opens the invoice-creation form, the same one that
    ''' Button2 opens.
    ''' </summary>
    Private Sub AddANewCustomerToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AddANewCustomerToolStripMenuItem.Click
        CreateInvoice.Show()
    End Sub

    Private Sub FindAnInvoiceToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FindAnInvoiceToolStripMenuItem.Click
        FindInvoice.Show()
    End Sub

    ''' <summary>
    ''' The two Reports menu items are told apart only by the trailing 1: this one opens invoice
    ''' reports, and ReportsToolStripMenuItem opens expense reports.
    ''' </summary>
    Private Sub ReportsToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ReportsToolStripMenuItem1.Click
        InvoiceReports.Show()
    End Sub

    Private Sub AddExpenseToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AddExpenseToolStripMenuItem.Click
        AddExpense.Show()
    End Sub

    Private Sub FindExpenseToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FindExpenseToolStripMenuItem.Click
        FindExpense.Show()
    End Sub

    Private Sub ReportsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ReportsToolStripMenuItem.Click
        ExpenseReports.Show()
    End Sub

    Private Sub YourDetailsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles YourDetailsToolStripMenuItem.Click

    End Sub

    Private Sub VATRatesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VATRatesToolStripMenuItem.Click
        VATRates.Show()
    End Sub

    Private Sub CreateToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CreateToolStripMenuItem.Click
        CompanyDetails.Show()
    End Sub

    Private Sub UpdateToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UpdateToolStripMenuItem.Click
        UpdateCompanyDetails.Show()
    End Sub

    Private Sub VATReportsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VATReportsToolStripMenuItem.Click
        VAT.Show()
    End Sub

    Private Sub PrintAnInvoiceToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrintAnInvoiceToolStripMenuItem.Click
        PrintInvoice.Show()
    End Sub

    Private Sub PayAnInvoiceToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PayAnInvoiceToolStripMenuItem.Click
        PayAnInvoice.Show()
    End Sub

    Private Sub SelfAssesmentToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SelfAssesmentToolStripMenuItem.Click
        sa.Show()
    End Sub

    ''' <summary>
    ''' Buttons 1 to 9 repeat menu actions; Button7 and Button8 open expense reports and invoice
    ''' reports respectively.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        AddCustomer.Show()
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        FindCustomer.Show()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        CreateInvoice.Show()
    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        PayAnInvoice.Show()
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        AddExpense.Show()
    End Sub

    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        ExpenseReports.Show()
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        VAT.Show()
    End Sub

    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        InvoiceReports.Show()
    End Sub

    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        CompanyDetails.Show()
    End Sub

    Private Sub CustomerCategoriesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CustomerCategoriesToolStripMenuItem.Click
        Category.Show()
    End Sub

    Private opens As Integer

    Private Sub StartPage_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load


        'SUBROUTINE TO CONTROL TRIAL VERSION
        'CREATE FILE ON C: DRIVE SO PROGRAM CAN CHECK THAT THE PARTICULAR USER
        'HASN'T TRIED TO BE GREEDY AND TRY IT OVER AND OVER

        If Dir("C:\Testfile.txt") = Nothing Then
            ' CHECK TO SEE IF IT EXISTS
            'IF IT DOESN'T EXIST CREATE IT, AND RECORD TODAY'S DATE
            Dim sw As New IO.StreamWriter("C:\Testfile.txt")
            Dim daywrite As Date = Now
            sw.WriteLine(daywrite)
            sw.Close()
        Else
            ' The file already exists here, so its first line holds the time of the first run.
            Dim sr As New IO.StreamReader("C:\Testfile.txt")
            Dim dayused As Date = sr.ReadLine
            sr.Close()
            Dim today As Date = Now
            ' The trial lasts exactly seven days from the stored time, to the minute. For example,
            ' a first run on 1 March at 10:00 gives a limit of 8 March at 10:00; a start at 09:59
            ' that day only shows the notice, while a start at 10:00 or later goes to the password
            ' prompt.
            If today < DateAdd(DateInterval.Day, 7, dayused) Then
                MsgBox("Thank you for trying this program. You have a 7 day trial to assess it. You can purchase the password from www.ledgerhouse.example for just £29.99")
            Else
                'IF THE TRIAL HAS ENDED ASK FOR PASSWORD
                Dim i As Long = 1
                ' i counts attempts, starting at 1 and rising after each non-matching entry, so
                ' the loop ends after three wrong entries when i reaches 4.
                Do
                    Dim pword As String = InputBox("Please enter your password available from www.ledgerhouse.example (£29.99)", "PASSWORD REQUIRED", "", -1, -1)
                    ' InputBox returns an empty string on Cancel or blank input, and a String
                    ' compared with Nothing treats the empty string as equal, so either case
                    ' closes the program.
                    If pword = Nothing Then
                        Application.Exit()
                        ' Application.Exit does not stop this method, so the Return prevents any
                        ' further prompts from appearing.
                        Return
                    ElseIf pword = "PASSWORD_PLACEHOLDER" Then
                        Exit Do
                    Else
                        MsgBox("Password incorrect", MsgBoxStyle.Critical, "www.ledgerhouse.example")
                    End If
                    i += 1
                Loop Until i = 4
                ' Only three wrong entries reach this point with i equal to 4.
                If i = 4 Then
                    MsgBox("Please go to www.ledgerhouse.example to purchase a password for just £29.99", MsgBoxStyle.SystemModal Or MsgBoxStyle.Information)
                    Application.Exit()
                End If
            End If
        End If
    End Sub
End Class
