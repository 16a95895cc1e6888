Imports System.Threading
Imports System.Data.SQLite

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Runs the program's forms on one UI thread, as the program does, and answers its dialogs as a
''' user would: message boxes are read and closed, questions get bAnswerYes, file dialogs get
''' sFileName, and any other dialog is handed to OnDialog.
''' </summary>
Public Module UI
    Private oHost As Form
    Private ReadOnly oHandled As New HashSet(Of Form)
    Public ReadOnly Messages As New List(Of String)
    Public bAnswerYes As Boolean = True
    Public sFileName As String = ""
    Public OnDialog As Action(Of Form)
    Private exDialog As Exception

    ' the program's default form instances, as its own code reaches them
    Friend ReadOnly Property Forms As Global.ezTracker.My.MyProject.MyForms
        Get
            Return Global.ezTracker.My.MyProject.Forms
        End Get
    End Property

    Public Sub Run(ByVal action As Action)
        If oHost Is Nothing Then
            Dim oReady As New ManualResetEvent(False)
            Dim t As New Thread(Sub()
                                    oHost = New Form
                                    Dim h As IntPtr = oHost.Handle
                                    Dim tmr As New Windows.Forms.Timer With {.Interval = 50}
                                    AddHandler tmr.Tick, AddressOf AnswerDialogs
                                    tmr.Start()
                                    oReady.Set()
                                    Application.Run()
                                End Sub)
            t.SetApartmentState(ApartmentState.STA)
            t.IsBackground = True
            t.Start()
            oReady.WaitOne()
        End If
        Dim exErr As Exception = Nothing
        oHost.Invoke(New MethodInvoker(Sub()
                                           Try
                                               action()
                                           Catch ex As Exception
                                               exErr = ex
                                           End Try
                                       End Sub))
        If exErr Is Nothing Then exErr = exDialog
        exDialog = Nothing
        If exErr IsNot Nothing Then Throw New Exception(exErr.Message, exErr)
    End Sub

    Private Sub AnswerDialogs(ByVal sender As Object, ByVal e As EventArgs)
        For Each f As Form In Application.OpenForms.Cast(Of Form).ToList
            If Not f.Visible OrElse Not f.Modal OrElse oHandled.Contains(f) Then Continue For
            oHandled.Add(f)
            AddHandler f.VisibleChanged, AddressOf Forget
            ' answered from the message loop, not from this tick, so dialogs it opens are answered too
            oHost.BeginInvoke(New MethodInvoker(Sub() Answer(f)))
        Next
    End Sub

    ' a dialog shown again is answered again
    Private Sub Forget(ByVal sender As Object, ByVal e As EventArgs)
        oHandled.Remove(DirectCast(sender, Form))
        RemoveHandler DirectCast(sender, Form).VisibleChanged, AddressOf Forget
    End Sub

    Private Sub Answer(ByVal f As Form)
        Try
            If TypeOf f Is Alert Then ' ErrorBox too
                Messages.Add(DirectCast(f, Alert).lblMsg.Text)
                DirectCast(f, Alert).cmdOK.PerformClick()
            ElseIf TypeOf f Is Question Then
                Messages.Add(DirectCast(f, Question).lblMsg.Text)
                If bAnswerYes Then DirectCast(f, Question).cmdYes.PerformClick() Else DirectCast(f, Question).cmdNo.PerformClick()
            ElseIf TypeOf f Is FlashMsg Then
                Messages.Add(DirectCast(f, FlashMsg).sMsg)
            ElseIf f.GetType.Name = "DialogForm" Then
                AnswerFileDialog(f)
            ElseIf OnDialog IsNot Nothing Then
                OnDialog(f)
            End If
        Catch ex As Exception
            exDialog = ex
            f.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Types sFileName into the file dialog and presses its Save/Open button, or cancels it.
    ''' </summary>
    Private Sub AnswerFileDialog(ByVal f As Form)
        Dim lstAll As New List(Of Control)
        Dim queue As New Queue(Of Control)({f})
        Do While queue.Count > 0
            Dim c As Control = queue.Dequeue()
            lstAll.Add(c)
            For Each child As Control In c.Controls
                queue.Enqueue(child)
            Next
        Loop
        If sFileName = "" Then
            lstAll.OfType(Of Button).First(Function(b) b.Text.Contains("Cancel")).PerformClick()
        Else
            lstAll.OfType(Of ComboBox).First(Function(c) c.DropDownStyle = ComboBoxStyle.DropDown).Text = sFileName
            lstAll.OfType(Of Button).First(Function(b) b.Text.Contains("Save") OrElse b.Text.Contains("Open")).PerformClick()
        End If
    End Sub

    ''' <summary>
    ''' Starts the program as its Sub Main does, on a new database in a new folder (or the given
    ''' one), and shows the main window.
    ''' </summary>
    Public Sub StartProgram(Optional ByVal sFolder As String = "")
        For Each f As Form In Application.OpenForms.Cast(Of Form).ToList
            If f IsNot oHost Then f.Dispose()
        Next
        With Forms
            .frmMain = Nothing : .frmFilter = Nothing : .frmSort = Nothing : .frmPayment = Nothing
            .frmImport = Nothing : .frmKeyWords = Nothing : .frmImportDates = Nothing
        End With
        If cnl IsNot Nothing Then cnl.Close()
        If sFolder = "" Then sFolder = Path.Combine(Path.GetTempPath(), "ezTrackerTest" & Guid.NewGuid.ToString("N"))
        gsAppData = sFolder
        gbOptions = False : gbAndOr = False
        Messages.Clear()
        bAnswerYes = True
        OnDialog = Nothing
        ' the files installed beside the program, where this test host's Application.StartupPath is
        For Each sShipped As String In {"logo.png", "UsersManual.PDF"}
            If Not File.Exists(Path.Combine(Application.StartupPath, sShipped)) Then File.Copy(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, sShipped), Path.Combine(Application.StartupPath, sShipped))
        Next
        StartUp()
        Forms.frmMain.Show()
        Application.DoEvents()
    End Sub

    ''' <summary>
    ''' Clicks the TextBoxX button with the given caption.
    ''' </summary>
    Public Sub ClickButtonCustom(ByVal txt As Control, ByVal sText As String)
        txt.Controls.OfType(Of Button).First(Function(b) b.Text = sText).PerformClick()
    End Sub

    Public Sub Exec(ByVal sSQL As String)
        Using cmd As New SQLiteCommand(sSQL, cnl)
            cmd.ExecuteNonQuery()
        End Using
    End Sub

    Public Function Scalar(ByVal sSQL As String) As Object
        Using cmd As New SQLiteCommand(sSQL, cnl)
            Return cmd.ExecuteScalar()
        End Using
    End Function

    ''' <summary>
    ''' Two categories, two payment types and four entries: a deposit, a business expense, a
    ''' deductible expense and a plain one.
    ''' </summary>
    Public Sub AddSampleData()
        Exec("INSERT INTO Categories(Category,IsDeleted) VALUES('Fuel',0),('Office',0);" &
             "INSERT INTO PaymentTypes(Description,IsDeleted) VALUES('Cash',0),('Visa',0);" &
             "INSERT INTO Expenses(DatePaid,CatUID,PayUID,Amount,Business,TaxDed,Note,Imported) VALUES" &
             "('2026/01/05',1,1,-40,0,0,'Shell station',''),('2026/01/10',2,2,-120.5,1,0,'Printer paper',''),"&
             "('2026/02/03',2,1,-60,0,1,'Desk lamp',''),('2026/02/20',1,2,500,0,0,'Refund','')")
        Forms.frmMain.LoadHist()
    End Sub
End Module
