Imports System.IO
Imports Accounts

''' <summary>The start as a user meets it: the trial check of StartPage, and every menu item and button of StartPage.</summary>
Public Class StartTests
    Inherits AppTest

    ''' <summary>
    ''' This is the fixed path of the trial file, whose first line holds the date of the first
    ''' start. The tests age that date to choose between the trial message and the password prompt.
    ''' </summary>
    Private Const TrialFile As String = "C:\Testfile.txt"

    <Fact>
    Public Sub AFirstStartWritesTheTrialFileAndStartPageLoads()
        Ui(Sub()
               ' No step of this test writes the trial file before the start, so the start itself
               ' must create it.
               Forms.StartPage.Show()
               Pump()
               Assert.True(Forms.StartPage.Visible)
           End Sub)
        Assert.True(File.Exists(TrialFile))
        Assert.Empty(Shown)
        ' Only the day part is compared, so the time at which the start wrote the file does not
        ' matter.
        Assert.Equal(Date.Now.Date, CDate(File.ReadAllLines(TrialFile)(0)).Date)
    End Sub

    <Fact>
    Public Sub AStartWithinSevenDaysShowsTheTrialMessageAndGoesOn()
        ' A date six days old falls within the trial: exactly one message is shown and StartPage
        ' stays visible.
        File.WriteAllText(TrialFile, Date.Now.AddDays(-6).ToString() & Environment.NewLine)
        Ui(Sub()
               Forms.StartPage.Show()
               Pump()
               Assert.True(Forms.StartPage.Visible)
           End Sub)
        Assert.StartsWith("Thank you for trying this program", Assert.Single(Shown))
    End Sub

    <Fact>
    Public Sub AnEndedTrialAsksForThePasswordAndExitsOnCancel()
        ' A date eight days old ends the trial. No reply is queued, yet Application.Run must still
        ' return with the page disposed.
        File.WriteAllText(TrialFile, Date.Now.AddDays(-8).ToString() & Environment.NewLine)
        Ui(Sub()
               ' As the program starts it: the main form runs the message loop that Application.Exit ends.
               Dim page As StartPage = Forms.StartPage
               Application.Run(page)
               Assert.True(page.IsDisposed)
           End Sub)
        Assert.StartsWith("Please enter your password", Assert.Single(Shown))
    End Sub

    <Fact>
    Public Sub ThreeWrongPasswordsEndTheProgram()
        File.WriteAllText(TrialFile, Date.Now.AddDays(-8).ToString() & Environment.NewLine)
        For i As Integer = 1 To 3
            ' Three wrong passwords, guess1 to guess3, are queued for the password prompts.
            Replies.Enqueue("guess" & i)
        Next
        Ui(Sub()
               ' As the program starts it: the main form runs the message loop that Application.Exit ends.
               Dim page As StartPage = Forms.StartPage
               Application.Run(page)
               Assert.True(page.IsDisposed)
           End Sub)
        ' There are seven messages in all. Three are the "Password incorrect" notices and the last
        ' is the "Please go to" one, while the other three are not checked by text.
        Assert.Equal(7, Shown.Count)
        Assert.Equal(3, Shown.Where(Function(s) s = "Password incorrect").Count())
        Assert.StartsWith("Please go to", Shown.Last())
    End Sub

    <Fact>
    Public Sub EachMenuItemAndButtonOfStartPageOpensTheScreenItNames()
        Ui(Sub()
               Dim page As StartPage = Forms.StartPage
               page.Show()
               Pump()
               ' Each pair holds a control and the form type it must open. Item1 is typed Object,
               ' so PerformClick below is a late-bound call that serves menu items and buttons
               ' alike.
               Dim screens As New List(Of Tuple(Of Object, Type)) From {
                   Tuple.Create(Of Object, Type)(page.AddAProspectToolStripMenuItem, GetType(AddCustomer)),
                   Tuple.Create(Of Object, Type)(page.FindACustomerToolStripMenuItem, GetType(FindCustomer)),
                   Tuple.Create(Of Object, Type)(page.DeleteACustomerToolStripMenuItem, GetType(DeleteCustomer)),
                   Tuple.Create(Of Object, Type)(page.CustomerCategoriesToolStripMenuItem, GetType(Accounts.Category)),
                   Tuple.Create(Of Object, Type)(page.AddANewCustomerToolStripMenuItem, GetType(CreateInvoice)),
                   Tuple.Create(Of Object, Type)(page.FindAnInvoiceToolStripMenuItem, GetType(FindInvoice)),
                   Tuple.Create(Of Object, Type)(page.PayAnInvoiceToolStripMenuItem, GetType(PayAnInvoice)),
                   Tuple.Create(Of Object, Type)(page.PrintAnInvoiceToolStripMenuItem, GetType(PrintInvoice)),
                   Tuple.Create(Of Object, Type)(page.ReportsToolStripMenuItem1, GetType(InvoiceReports)),
                   Tuple.Create(Of Object, Type)(page.AddExpenseToolStripMenuItem, GetType(AddExpense)),
                   Tuple.Create(Of Object, Type)(page.FindExpenseToolStripMenuItem, GetType(FindExpense)),
                   Tuple.Create(Of Object, Type)(page.ReportsToolStripMenuItem, GetType(ExpenseReports)),
                   Tuple.Create(Of Object, Type)(page.VATRatesToolStripMenuItem, GetType(VATRates)),
                   Tuple.Create(Of Object, Type)(page.CreateToolStripMenuItem, GetType(CompanyDetails)),
                   Tuple.Create(Of Object, Type)(page.VATReportsToolStripMenuItem, GetType(Accounts.VAT)),
                   Tuple.Create(Of Object, Type)(page.SelfAssesmentToolStripMenuItem, GetType(sa)),
                   Tuple.Create(Of Object, Type)(page.Button1, GetType(AddCustomer)),
                   Tuple.Create(Of Object, Type)(page.Button2, GetType(CreateInvoice)),
                   Tuple.Create(Of Object, Type)(page.Button3, GetType(AddExpense)),
                   Tuple.Create(Of Object, Type)(page.Button4, GetType(Accounts.VAT)),
                   Tuple.Create(Of Object, Type)(page.Button5, GetType(FindCustomer)),
                   Tuple.Create(Of Object, Type)(page.Button6, GetType(PayAnInvoice)),
                   Tuple.Create(Of Object, Type)(page.Button7, GetType(ExpenseReports)),
                   Tuple.Create(Of Object, Type)(page.Button8, GetType(InvoiceReports)),
                   Tuple.Create(Of Object, Type)(page.Button9, GetType(CompanyDetails))}
               For Each pair As Tuple(Of Object, Type) In screens
                   pair.Item1.PerformClick()
                   Pump()
                   ' GetType() Is matches the exact type only, and the Visible test skips hidden
                   ' forms that are still listed in OpenForms.
                   Dim screen As Form = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(f) f.GetType() Is pair.Item2 AndAlso f.Visible)
                   Assert.True(screen IsNot Nothing, pair.Item2.Name & " did not open")
                   Assert.True(screen.Visible)
                   ' Closing each screen keeps it from being found again when a later control
                   ' names the same type, such as Button1 after AddAProspectToolStripMenuItem.
                   screen.Close()
                   Pump()
               Next
               ' With no company stored, Update warns and closes itself.
               page.UpdateToolStripMenuItem.PerformClick()
               Pump()
               Assert.Null(OpenForm(Of UpdateCompanyDetails)())
           End Sub)
        ' The warning is the last message shown, after any that the screens opened above raised.
        Assert.StartsWith("You have not created your details yet", Shown.Last())
    End Sub
End Class
