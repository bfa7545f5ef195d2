Imports System.Data.OleDb
Imports System.IO
Imports System.Reflection
Imports NUnit.Framework

Namespace Tests

    ''' <summary>
    ''' The mail library (025 fenraLio) through clsMail, called the way the main program and the
    ''' modules call it, on a fresh MCMain database whose mail account points at a local SMTP sink.
    ''' </summary>
    <TestFixture, Apartment(System.Threading.ApartmentState.STA)>
    Public Class MailJobs

        ''' <summary>
        ''' Temporary folder each test works in. SetUp makes it the current directory and TearDown
        ''' deletes it.
        ''' </summary>
        Private WorkDir As String
        ''' <summary>
        ''' Current directory from before SetUp, restored in TearDown so later fixtures do not run
        ''' inside a deleted folder.
        ''' </summary>
        Private OldDir As String
        Private Conn As String
        ''' <summary>
        ''' Local SMTP sink that receives what the library sends. Its Port goes into the mail
        ''' account, and MailSendReportsFailure disposes it early so nothing listens on that port.
        ''' </summary>
        Private Sink As SmtpSink
        ''' <summary>
        ''' Driver of the running test, kept in a field so TearDown stops its timer even when an
        ''' assertion fails first.
        ''' </summary>
        Private Drv As Driver

        <SetUp>
        Public Sub MakeDatabase()
            OldDir = Environment.CurrentDirectory
            WorkDir = Path.Combine(Path.GetTempPath(), "mail-" & Guid.NewGuid().ToString("N"))
            Directory.CreateDirectory(WorkDir)
            Environment.CurrentDirectory = WorkDir
            ' ProgramDbs gives connection strings by database name. Only MCMain is used in this
            ' fixture.
            Conn = JetTestDb.ProgramDbs(WorkDir)("MCMain")
            ' One settings row with UseOutlook False, since every test here expects the mail to
            ' reach the SMTP sink.
            Exec("INSERT INTO MainSettings (Company, UseOutlook) VALUES (?, ?)", "Test Co", False)
            Sink = New SmtpSink(60)
        End Sub

        <TearDown>
        Public Sub LeaveWorkFolder()
            ' A test can fail before it creates its Driver, hence the check.
            If Drv IsNot Nothing Then Drv.Dispose()
            Sink.Dispose()
            Environment.CurrentDirectory = OldDir
            ' Deleting throws if a file in the folder is still open; the error is swallowed so
            ' cleanup never turns a passing test into a failure.
            Try
                Directory.Delete(WorkDir, True)
            Catch
            End Try
        End Sub

        ''' <summary>
        ''' Runs one parameterised statement on MCMain; the values bind to the ? markers in order.
        ''' </summary>
        Private Sub Exec(ByVal sql As String, ParamArray values() As Object)
            JetTestDb.Exec(Conn, sql, values)
        End Sub

        ''' <summary>The mail account of the tests: the sink on this machine, no encryption.</summary>
        Private Sub AccountAtSink()
            Exec("INSERT INTO MailAccts (UserName, UserEmail, SmtpServer, SmtpPort, SmtpUseSPA, SSLType, SPAUser, SPAPass) VALUES (?, ?, ?, ?, ?, ?, ?, ?)",
                 "Plant Office", "office@plant.example", "127.0.0.1", Sink.Port, False, "None", "", "")
        End Sub

        ''' <summary>
        ''' Writes a small file with a marker line, so its name can be found in the raw message and
        ''' its content in the decoded one.
        ''' </summary>
        Private Function Attachment() As String
            Dim f As String = Path.Combine(WorkDir, "report.txt")
            File.WriteAllText(f, "ATTACHED-REPORT-LINE")
            Return f
        End Function

        ''' <summary>Runs a form's event handler as its control would.</summary>
        Private Shared Sub Handle(ByVal frm As Form, ByVal handler As String)
            ' Calls the non-public handler with the form as sender and EventArgs.Empty. An unknown
            ' name gives Nothing from GetMethod and so a NullReferenceException. An exception
            ' inside the handler comes back wrapped in TargetInvocationException.
            frm.GetType().GetMethod(handler, BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(frm, {frm, EventArgs.Empty})
        End Sub

        ''' <summary>
        ''' Drives the dialog a call opens: when the form named shows, its steps run from the message
        ''' loop; message boxes are noted and closed; anything left open after 30 s is closed.
        ''' </summary>
        Private Class Driver
            Implements IDisposable
            ''' <summary>
            ''' Forms timer: its Tick runs on the test's STA thread, including while a modal
            ''' dialog's message loop runs inside the call under test.
            ''' </summary>
            Private WithEvents Tick As New Timer With {.Interval = 100}
            Private ReadOnly FormName As String
            Private ReadOnly Act As Action(Of Form)
            ''' <summary>
            ''' The 30 s limit for the named form is measured from here.
            ''' </summary>
            Private ReadOnly Started As Date = Now
            ''' <summary>
            ''' Set when the named form is handed to Act, so Act runs once even though the form is
            ''' still visible on later ticks.
            ''' </summary>
            Private Done As Boolean
            ''' <summary>
            ''' Exceptions from Act and the texts of closed boxes, in order. The tests use them as
            ''' assertion messages.
            ''' </summary>
            Public ReadOnly Notes As New List(Of String)

            Public Sub New(ByVal formName As String, ByVal act As Action(Of Form))
                Me.FormName = formName
                Me.Act = act
                Tick.Start()
            End Sub

            Private Sub Tick_Tick(sender As Object, e As EventArgs) Handles Tick.Tick
                ' ToList takes a snapshot, because closing a form during the loop changes
                ' Application.OpenForms.
                For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
                    If Not f.Visible Then Continue For
                    If f.GetType().Name = FormName AndAlso Not Done Then
                        Done = True
                        ' Queues Act to run from the form's message loop after this tick returns,
                        ' as an event raised by one of its controls would.
                        f.BeginInvoke(Sub()
                                          Try
                                              Act(f)
                                          Catch ex As Exception
                                              Notes.Add(ex.ToString())
                                          End Try
                                      End Sub)
                    ElseIf f.GetType().Name <> FormName Then
                        ' Any other visible form, usually a message box, is noted as its caption
                        ' followed by its controls' texts joined by spaces, then closed.
                        Notes.Add(f.Text & ": " & String.Join(" ", f.Controls.Cast(Of Control).Select(Function(c) c.Text)))
                        f.Close()
                    ElseIf (Now - Started).TotalSeconds > 30 Then
                        Notes.Add("left open: " & f.Text)
                        f.Close()
                    End If
                Next
            End Sub

            Public Sub Dispose() Implements IDisposable.Dispose
                ' Once the timer stops, no more forms are handled; forms still open stay open.
                Tick.Stop()
                Tick.Dispose()
            End Sub
        End Class

        <Test>
        Public Sub MailAccountIsSetUpFromTheSettings()
            Dim mail As New fenraLio.clsMail
            ' The account dialog is filled with the same values AccountAtSink writes, then
            ' accepted through its own handler.
            Drv = New Driver("frmMailAccount",
                Sub(f)
                    Part(f, "txtYourName").Text = "Plant Office"
                    Part(f, "txtEmailAddress").Text = "office@plant.example"
                    Part(f, "txtOutgoingServer").Text = "127.0.0.1"
                    Part(f, "txtSMTPPort").Text = CStr(Sink.Port)
                    Part(f, "cboEncryption").Text = "None"
                    Handle(f, "btnAccept_Click")
                End Sub)
            ' ShowMailSettings shows frmMailAccount modally; the Driver fills it and accepts it
            ' from the message loop, and 1 is the result expected afterwards.
            Dim result As Short = mail.ShowMailSettings(Conn, "")
            ' On failure the first note, an exception from Act or an unexpected box, becomes the
            ' message.
            Assert.AreEqual(1, result, Drv.Notes.FirstOrDefault())
            Using cn As New OleDbConnection(Conn)
                cn.Open()
                Dim rdr = New OleDbCommand("SELECT * FROM MailAccts", cn).ExecuteReader()
                Assert.IsTrue(rdr.Read(), "account row")
                Assert.AreEqual("127.0.0.1", rdr("SmtpServer").ToString())
                Assert.AreEqual(CStr(Sink.Port), rdr("SmtpPort").ToString())
                Assert.AreEqual("office@plant.example", rdr("UserEmail").ToString())
                Assert.AreEqual("Plant Office", rdr("UserName").ToString())
                Assert.AreEqual("None", rdr("SSLType").ToString())
                ' A second Read returning False shows that accepting stored exactly one account
                ' row.
                Assert.IsFalse(rdr.Read(), "one account")
            End Using
        End Sub

        <Test>
        Public Sub MailRecipientsAreChosenFromActiveEmployeesAndVendors()
            ' Employees.Inactive is numeric here while Contacts.InActive is Boolean. The employee
            ' marked 1 must not end up in MailTo.
            Exec("INSERT INTO Employees (Name, EMail, Inactive) VALUES (?, ?, ?)", "Gone Person", "gone@plant.example", 1)
            Exec("INSERT INTO Employees (Name, EMail, Inactive) VALUES (?, ?, ?)", "Ann Smith", "ann@plant.example", 0)
            Exec("INSERT INTO Contacts (Company, ContactEmail, InActive) VALUES (?, ?, ?)", "Parts Inc", "sales@parts.example", False)
            Dim mail As New fenraLio.clsMail
            Drv = New Driver("frmMailRecipients",
                Sub(f)
                    ' Page 0 followed by the MailTo button, then page 1 followed by CC. The test
                    ' expects page 0 to offer the active employee and page 1 the vendor contact.
                    Part(f, "TabControl1").SelectedTabPageIndex = 0
                    Handle(f, "btnMailTo_Click")
                    Part(f, "TabControl1").SelectedTabPageIndex = 1
                    Handle(f, "btnCC_Click")
                    Handle(f, "btnAccept_Click")
                End Sub)
            ' After the accept, ShowRecipients returns 1 and MailTo and MailCC hold the chosen
            ' addresses.
            Assert.AreEqual(1, mail.ShowRecipients(Conn, "", "", False), Drv.Notes.FirstOrDefault())
            Assert.AreEqual("ann@plant.example", mail.MailTo)
            Assert.AreEqual("sales@parts.example", mail.MailCC)
        End Sub

        <Test>
        Public Sub MailWriterSendsMessageWithAttachment()
            ' The account row must exist before ShowComposer sends through it.
            AccountAtSink()
            Dim mail As New fenraLio.clsMail
            Drv = New Driver("frmMailWriter",
                Sub(f)
                    ' The CC typed into the composer is expected among the envelope recipients,
                    ' beside the one the caller named.
                    Part(f, "txtCC").Text = "boss@plant.example"
                    Handle(f, "btnSend_Click")
                End Sub)
            ' As the modules open the composer: no recipient chosen yet is the usual case; here the
            ' caller names one.
            Dim result As Short = mail.ShowComposer(Conn, "buyer@parts.example", "Inventory Transfer", "Inventory Transfer Report is attached", Attachment())
            Assert.AreEqual(1, result, String.Join(vbLf, Drv.Notes))
            Assert.AreEqual(1, Sink.Messages.Count)
            Dim m = Sink.Messages(0)
            ' AreEquivalent ignores order, so the two recipients may arrive either way round.
            CollectionAssert.AreEquivalent({"buyer@parts.example", "boss@plant.example"}, m.Recipients)
            ' Subject and attachment file name are looked for in the raw data, body and attachment
            ' content in SmtpSink.Decoded's text, since MIME bodies can be transfer-encoded.
            Dim text As String = SmtpSink.Decoded(m)
            StringAssert.Contains("Subject: Inventory Transfer", m.Data)
            StringAssert.Contains("Inventory Transfer Report is attached", text)
            StringAssert.Contains("report.txt", m.Data)
            StringAssert.Contains("ATTACHED-REPORT-LINE", text)
        End Sub

        <Test>
        Public Sub MailSendReportsFailureWhenTheServerIsDown()
            AccountAtSink()
            ' With the sink closed before sending, nothing listens on the account's port, so the
            ' connection fails.
            Sink.Dispose()
            Dim mail As New fenraLio.clsMail
            ' "none" matches no form, so every visible form, here the send error box, is noted and
            ' closed.
            Drv = New Driver("none", Sub(f)
                                     End Sub)
            ' sendMail is expected to return 7 for the failed send, and exactly one box to appear.
            Assert.AreEqual(7, mail.sendMail(Conn, "a@plant.example", "S", "B"))
            Assert.AreEqual(1, Drv.Notes.Count, "the send error is shown")
        End Sub
    End Class
End Namespace
