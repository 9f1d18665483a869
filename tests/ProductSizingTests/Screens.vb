Imports System.Collections.Concurrent
Imports System.Reflection
Imports System.Runtime.ExceptionServices
Imports System.Threading

''' <summary>
''' Drives the program's screens as a user does. Every step runs on one thread, since the forms and
''' their default instances belong to the thread that made them.
''' </summary>
Friend Module Screens

    Private ReadOnly steps As New BlockingCollection(Of Action)
    Private ReadOnly worker As Thread = StartWorker()

    Private Function StartWorker() As Thread
        Dim t As New Thread(Sub()
                                For Each [step] As Action In steps.GetConsumingEnumerable()
                                    [step]()
                                Next
                            End Sub)
        t.IsBackground = True
        t.SetApartmentState(ApartmentState.STA)
        t.Start()
        Return t
    End Function

    ''' <summary>Runs the action on the screens' thread and rethrows what it throws.</summary>
    Public Sub OnScreen(ByVal action As Action)
        Dim failure As Exception = Nothing
        Using done As New ManualResetEventSlim()
            steps.Add(Sub()
                          Try
                              action()
                          Catch e As Exception
                              failure = e
                          Finally
                              done.Set()
                          End Try
                      End Sub)
            done.Wait()
        End Using
        If failure IsNot Nothing Then ExceptionDispatchInfo.Capture(failure).Throw()
    End Sub

    Public ReadOnly Property Forms() As ProductSizing.My.MyProject.MyForms
        Get
            Return ProductSizing.My.MyProject.Forms
        End Get
    End Property

    ''' <summary>Handles window events until the condition holds; fails after ten seconds.</summary>
    Public Sub WaitFor(ByVal condition As Func(Of Boolean), ByVal what As String)
        Dim until As DateTime = DateTime.Now.AddSeconds(10)
        Do Until condition()
            If DateTime.Now > until Then Throw New TimeoutException(what)
            Application.DoEvents()
            Thread.Sleep(20)
        Loop
        ' Lets the events that follow a shown screen (Activated) run too.
        For i As Integer = 1 To 10
            Application.DoEvents()
            Thread.Sleep(20)
        Next
    End Sub

    ''' <summary>Clicks a control the way the mouse does, raising its Click event.</summary>
    Public Sub Click(ByVal control As Control)
        GetType(Control).GetMethod("OnClick", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(control, New Object() {EventArgs.Empty})
        Application.DoEvents()
    End Sub

    ''' <summary>Picks a language on the first screen and waits for product selection.</summary>
    Public Sub ChooseLanguage(ByVal index As Short)
        Forms.frmLanguage.Show()
        WaitFor(Function() Forms.frmLanguage.lblLastUpdate.Visible, "reference data loaded")
        Click(Forms.frmLanguage.lblLanguage(index))
        WaitFor(Function() Forms.frmSelectProduct.Visible AndAlso Not Forms.frmLanguage.Visible, "product selection")
    End Sub

    ''' <summary>Picks English and a family: 0 MASSFLO, 1 MAGFLO; waits for the welcome screen.</summary>
    Public Sub ChooseFamily(ByVal index As Short)
        ChooseLanguage(0)
        Click(Forms.frmSelectProduct.lblLanguage(index))
        WaitFor(Function() Forms.frmWelcome.Visible, "welcome")
    End Sub

    ''' <summary>Presses a button and, while it runs, closes any message box it shows.</summary>
    Public Sub PressDismissingMessages(ByVal button As Button)
        Dim dismiss As New System.Windows.Forms.Timer()
        dismiss.Interval = 200
        AddHandler dismiss.Tick, Sub()
                                     For i As Integer = Application.OpenForms.Count - 1 To 0 Step -1
                                         If Application.OpenForms(i).Modal Then Application.OpenForms(i).Close()
                                     Next
                                 End Sub
        dismiss.Start()
        Try
            button.PerformClick()
        Finally
            dismiss.Dispose()
        End Try
        Application.DoEvents()
    End Sub

    ''' <summary>Draws a form's PrintPage handler on a white page-sized bitmap.</summary>
    Public Function PrintedPage(ByVal document As System.Drawing.Printing.PrintDocument) As Bitmap
        Dim page As New Bitmap(850, 1100)
        Using g As Graphics = Graphics.FromImage(page)
            g.Clear(Color.White)
            Dim args As New System.Drawing.Printing.PrintPageEventArgs(g, New Rectangle(50, 50, 750, 1000), New Rectangle(0, 0, 850, 1100), document.DefaultPageSettings)
            GetType(System.Drawing.Printing.PrintDocument).GetMethod("OnPrintPage", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(document, New Object() {args})
        End Using
        Return page
    End Function

    ''' <summary>Whether any pixel of the rows from top to bottom (exclusive) is not white.</summary>
    Public Function Inked(ByVal page As Bitmap, ByVal top As Integer, ByVal bottom As Integer) As Boolean
        For y As Integer = System.Math.Max(top, 0) To System.Math.Min(bottom, page.Height) - 1
            For x As Integer = 0 To page.Width - 1
                If page.GetPixel(x, y).ToArgb() <> Color.White.ToArgb() Then Return True
            Next
        Next
        Return False
    End Function

End Module
