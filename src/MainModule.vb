Imports System.IO
Imports System.Data.SQLite

''' <summary>
''' Globals shared by the forms, the grid helpers and the program's start.
''' </summary>
Public Module MainModule
    ''' <summary>
    ''' This is the single connection opened in StartUp and kept open while the program runs. Every
    ''' query in the forms runs on it.
    ''' </summary>
    Public cnl As SQLiteConnection

    Public gsFilter As String = ""
    Public gsStartDate As String = ""
    Public gsEndDate As String = ""
    Public gsKeyWord As String = ""
    Public gsAppTheme As String = ""
    Public gsAppData As String = ""

    ''' <summary>
    ''' These are filter switches. StartUp derives most of them from the saved Config row.
    ''' </summary>
    Public gbBusiness, gbTaxDed, gbPositives, gbDateRange, gbOptions As Boolean
    Public gbCategory, gbPayType, gbNote, gbAndOr As Boolean

    ''' <summary>
    ''' These are the category and payment type the filter is limited to. Zero means no limit, which
    ''' is how StartUp sets gbCategory and gbPayType.
    ''' </summary>
    Public giCatUID, giPayUID As Integer
    ' default category and payment type of an import
    Public glCatUID, glPayUID As Long

    Public Sub Main()
        Application.EnableVisualStyles()
        ' StartUp must run before Application.Run, because it opens cnl and sets frmMain's bounds
        ' before the form is first shown.
        StartUp()
        Application.Run(frmMain)
    End Sub

    ''' <summary>
    ''' Opens (or creates) the database in gsAppData, reads the saved settings and puts the main
    ''' window back where it was closed.
    ''' </summary>
    Public Sub StartUp()
        Dim cmd As SQLiteCommand
        Dim iWidth As Integer

        ' A folder already set in gsAppData is kept. Only an empty value falls back to a folder
        ' under the user's roaming ApplicationData.
        If gsAppData = "" Then gsAppData = Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData), "ezTracker")
        ' CreateDirectory does nothing when the folder already exists. SQLite creates the database
        ' file on Open when it is missing.
        Directory.CreateDirectory(gsAppData)
        cnl = New SQLiteConnection("Data Source=" & gsAppData & "\ezTracker.db3;")
        cnl.Open()

        cmd = New SQLiteCommand(cnl)
        With cmd
            ' Every statement only adds what is missing, so the batch is safe to run on each
            ' start. The INSERT gives Config its one row only when the table is empty.
            .CommandText = "CREATE TABLE IF NOT EXISTS Categories(CatUID INTEGER PRIMARY KEY, Category TEXT, IsDeleted INTEGER DEFAULT 0);" & vbCrLf _
                & "CREATE TABLE IF NOT EXISTS PaymentTypes(TypeUID INTEGER PRIMARY KEY, Description TEXT, IsDeleted INTEGER DEFAULT 0);" & vbCrLf _
                & "CREATE TABLE IF NOT EXISTS Expenses(ExpenseUID INTEGER PRIMARY KEY, DatePaid TEXT, CatUID INTEGER, PayUID INTEGER, Amount REAL, Business BOOLEAN, TaxDed BOOLEAN, Note TEXT, Imported TEXT);" & vbCrLf _
                & "CREATE TABLE IF NOT EXISTS KeyWords(WordUID INTEGER PRIMARY KEY, KeyWord TEXT, CatUID INTEGER, TypeUID INTEGER, Business BOOLEAN, TaxDed BOOLEAN);" & vbCrLf _
                & "CREATE TABLE IF NOT EXISTS Config(WindowState INTEGER DEFAULT 0, Top INTEGER DEFAULT 0, Left INTEGER DEFAULT 0, Width INTEGER DEFAULT 0, Height INTEGER DEFAULT 0," _
                & " Theme TEXT DEFAULT '', DefaultCatUID INTEGER DEFAULT 0, DefaultTypeUID INTEGER DEFAULT 0, Filter TEXT DEFAULT '', StartDate TEXT DEFAULT '', EndDate TEXT DEFAULT ''," _
                & " Business BOOLEAN DEFAULT 0, TaxDed BOOLEAN DEFAULT 0, SearchFor TEXT DEFAULT '', Deposits BOOLEAN DEFAULT 0, CatUID INTEGER DEFAULT 0, PayUID INTEGER DEFAULT 0);" & vbCrLf _
                & "INSERT INTO Config(WindowState) SELECT 0 WHERE NOT EXISTS (SELECT 1 FROM Config);"
            .ExecuteNonQuery()
        End With

        ' The row read here is the first Config row, which the batch above guarantees exists.
        cmd.CommandText = "SELECT * FROM Config LIMIT 1"
        Using rd As SQLiteDataReader = cmd.ExecuteReader()
            ' Read always finds that row, and each Config column has a default, so a fresh
            ' database yields empty strings, zeros and False.
            rd.Read()
            gsAppTheme = rd("Theme").ToString
            glCatUID = CLng(rd("DefaultCatUID"))
            glPayUID = CLng(rd("DefaultTypeUID"))
            gsFilter = rd("Filter").ToString
            gsStartDate = rd("StartDate").ToString
            gsEndDate = rd("EndDate").ToString
            gbBusiness = CBool(rd("Business"))
            gbTaxDed = CBool(rd("TaxDed"))
            gsKeyWord = rd("SearchFor").ToString
            gbPositives = CBool(rd("Deposits"))
            giCatUID = CInt(rd("CatUID"))
            giPayUID = CInt(rd("PayUID"))

            ' the filter's switches as frmFilter and frmMain_FormClosing left them
            gbDateRange = (gsStartDate <> "")
            ' A saved UID of 0 turns the category or payment type filter off.
            gbCategory = (giCatUID <> 0)
            gbPayType = (giPayUID <> 0)
            gbNote = (gsKeyWord <> "")
            gbOptions = (gbBusiness Or gbTaxDed)

            ' A fresh Config row has Width 0, which skips the block and leaves the designer's
            ' start position in place.
            iWidth = CInt(rd("Width"))
            If iWidth > 0 Then
                With frmMain
                    .StartPosition = FormStartPosition.Manual
                    .SetBounds(CInt(rd("Left")), CInt(rd("Top")), iWidth, CInt(rd("Height")))
                    ' Only the maximized state is restored. Any other saved state opens the window
                    ' normal at the saved bounds.
                    If CInt(rd("WindowState")) = FormWindowState.Maximized Then .WindowState = FormWindowState.Maximized
                End With
            End If
        End Using
        cmd.Dispose()
    End Sub

    ''' <summary>
    ''' Read-only or editable list look: whole rows selected, no new-row line, columns as built by
    ''' the caller.
    ''' </summary>
    Public Sub SetDataGridStyle(ByVal grid As DataGridView, ByVal bReadOnly As Boolean)
        With grid
            ' With automatic columns off, only columns the caller adds appear, each bound by its
            ' DataPropertyName.
            .AutoGenerateColumns = False
            .AllowUserToAddRows = False
            .AllowUserToDeleteRows = False
            .ReadOnly = bReadOnly
            .SelectionMode = DataGridViewSelectionMode.FullRowSelect
            .RowHeadersVisible = False
        End With
    End Sub

    ''' <summary>
    ''' Makes a one-column grid look like a combo box's list.
    ''' </summary>
    Public Sub SetCboLook(ByVal grid As DataGridView)
        With grid
            .ColumnHeadersVisible = False
            .CellBorderStyle = DataGridViewCellBorderStyle.None
            ' With single selection the grid behaves like a drop-down, where one item is picked at
            ' a time.
            .MultiSelect = False
        End With
    End Sub

    ''' <summary>
    ''' Waits iMS milliseconds while the windows keep painting.
    ''' </summary>
    Public Sub Wait(ByVal iMS As Integer)
        Dim sw As Stopwatch = Stopwatch.StartNew()
        ' The loop polls about every 10 ms and pumps messages in between, so other event handlers
        ' can run during the wait. Wait(800) makes roughly 80 passes, and a zero or negative iMS
        ' returns at once.
        Do While sw.ElapsedMilliseconds < iMS
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        Loop
    End Sub
End Module
