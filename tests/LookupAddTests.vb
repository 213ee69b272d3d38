Imports System.IO
Imports System.Reflection
Imports System.Windows.Forms
Imports ADOlookupadd
Imports Mono.Data.Sqlite
Imports Xunit

' Shows the real frmLookupAdd (under Xvfb) against a donor.mdb made from donor.sql.
Public Class LookupAddTests
    Implements IDisposable

    ''' <summary>
    ''' Path of the single donor.mdb that every test in this class reads and writes, so rows added
    ''' by one test stay visible to the others.
    ''' </summary>
    Private Shared ReadOnly dbFile As String
    ''' <summary>
    ''' xUnit builds a new instance for each test, so each test gets a fresh form, shown in the
    ''' constructor and disposed in Dispose.
    ''' </summary>
    Private ReadOnly form As New frmLookupAdd()

    ' LoadMod reads the working directory once, at its first use, so every form here shares one donor.mdb.
    Shared Sub New()
        ' A Guid in the folder name keeps separate runs from sharing or overwriting one database.
        Dim dir As String = Path.Combine(Path.GetTempPath(), "lookupadd-" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(dir)
        dbFile = Path.Combine(dir, "donor.mdb")
        ' donor.sql is read from the test output folder and run as one script; the connection has
        ' no FailIfMissing, so opening it creates the file.
        Dim script As String = File.ReadAllText(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "donor.sql"))
        Using conn As New SqliteConnection("Data Source=" & dbFile), cmd As New SqliteCommand(script, conn)
            conn.Open()
            cmd.ExecuteNonQuery()
        End Using
        ' The working directory moves to dir only after the script has filled donor.mdb, so the
        ' first form opened finds a complete database.
        Environment.CurrentDirectory = dir
    End Sub

    Public Sub New()
        form.Show()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        form.Dispose()
    End Sub

    Private Function Find(ByVal name As String) As Control
        ' Passing True searches nested containers as well; indexing (0) throws if no control has
        ' that name.
        Return form.Controls.Find(name, True)(0)
    End Function

    Private Sub Click(ByVal name As String)
        ' PerformClick runs the button's Click handler synchronously, before the helper returns.
        CType(Find(name), Button).PerformClick()
    End Sub

    Private Function Shown() As String
        Return Find("txtIdno").Text & " " & Find("txtName").Text
    End Function

    ' Clicks the button and closes the message box that MsgBox opens; returns its text, or Nothing.
    Private Function ClickClosingMessageBox(ByVal name As String) As String
        Dim message As String = Nothing
        ' A Windows Forms timer ticks on the UI thread, so it fires inside the modal loop of the
        ' message box that the click opens.
        Dim closer As New Timer() With {.Interval = 100}
        AddHandler closer.Tick,
            Sub()
                ' OpenForms is copied with ToArray first because Close changes that collection
                ' during the loop.
                For Each box As Form In Application.OpenForms.Cast(Of Form)().ToArray()
                    If Not TypeOf box Is frmLookupAdd Then
                        ' The text comes from the non-public instance field msgbox_text of the
                        ' box's type; if that type had no such field, GetField would return
                        ' Nothing and this line would throw.
                        message = CStr(box.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(box))
                        box.Close()
                    End If
                Next
            End Sub
        closer.Start()
        Try
            Click(name)
        Finally
            ' Disposing in Finally stops the timer even if the click throws; if no box ever
            ' opened, message stays Nothing.
            closer.Dispose()
        End Try
        Return message
    End Function

    Private Shared Function Donations(ByVal where As String) As List(Of Object())
        Dim rows As New List(Of Object())
        ' The where text is pasted straight into the SQL, and the query opens dbFile directly, so
        ' it sees only what the form has already saved.
        Using conn As New SqliteConnection("Data Source=" & dbFile), cmd As New SqliteCommand("Select DDriveNo, DDateCont, DAmtCont from Donation2000 where " & where, conn)
            conn.Open()
            Using reader As SqliteDataReader = cmd.ExecuteReader()
                While reader.Read()
                    ' The columns come back as Int64, DateTime and Double, which is why expected
                    ' values are written as 2L, a Date and 42.5.
                    rows.Add(New Object() {reader.GetInt64(0), reader.GetDateTime(1), reader.GetDouble(2)})
                End While
            End Using
        End Using
        Return rows
    End Function

    <Fact>
    Public Sub StartShowsFirstDonorAndDrives()
        Assert.Equal("11111 Stephen Daniels", Shown())
        Dim drives As ComboBox = CType(Find("cboDrive"), ComboBox)
        Assert.Equal(New String() {"Children's Drive", "Lunch Drive", "Shelter Drive"},
                     drives.Items.Cast(Of Object)().Select(Function(item) drives.GetItemText(item)).ToArray())
    End Sub

    <Fact>
    Public Sub BrowsesDonors()
        ' Next wraps from the last donor (33333) back to the first (11111), but Previous stops at
        ' the first: 12121, then 11111, then still 11111.
        Click("btnLast")
        Assert.Equal("33333 Nancy Taylor", Shown())
        Click("btnNext")
        Assert.Equal("11111 Stephen Daniels", Shown())
        Click("btnNext")
        Assert.Equal("12121 Jennifer Ames", Shown())
        Click("btnPrevious")
        Click("btnPrevious")
        Assert.Equal("11111 Stephen Daniels", Shown())
        Click("btnLast")
        Click("btnFirst")
        Assert.Equal("11111 Stephen Daniels", Shown())
    End Sub

    <Fact>
    Public Sub GetIdnoAndDriveFillsDonationBoxes()
        Click("btnNext")
        ' With this data, index 2 (Shelter Drive) gives drive number 3 in txtAddDrive.
        CType(Find("cboDrive"), ComboBox).SelectedIndex = 2
        Click("btnIdnoDrive")
        Assert.Equal("12121", Find("txtAddIdno").Text)
        Assert.Equal("3", Find("txtAddDrive").Text)
    End Sub

    <Fact>
    Public Sub AddDonationShowsAmountAndSavesIt()
        Click("btnLast")
        CType(Find("cboDrive"), ComboBox).SelectedIndex = 1
        Click("btnIdnoDrive")
        Find("txtAddDate").Text = "2001-03-04"
        Find("txtAddAmtCont").Text = "42.5"
        ' The message box shows the amount, "42.5", and the saved row for 33333 holds drive 2
        ' (from index 1), 2001-03-04 and 42.5.
        Assert.Equal("42.5", ClickClosingMessageBox("btnDonation"))
        Dim saved As Object() = Assert.Single(Donations("DIdno = '33333'"))
        Assert.Equal(New Object() {2L, New Date(2001, 3, 4), 42.5}, saved)
    End Sub

    <Fact>
    Public Sub DonationWithBadDriveAmountOrDateIsReportedAndAddsNoRow()
        ' A donation tried before btnIdnoDrive names DDriveNo in its message, and a bad amount or
        ' date is echoed in the message; all three leave the row count unchanged and the form
        ' open.
        Dim before As Integer = Donations("1 = 1").Count
        Find("txtAddDate").Text = "2001-03-04"
        Find("txtAddAmtCont").Text = "10"
        Assert.Contains("DDriveNo", ClickClosingMessageBox("btnDonation"))
        Click("btnIdnoDrive")
        Find("txtAddAmtCont").Text = "ten"
        Assert.Contains("ten", ClickClosingMessageBox("btnDonation"))
        Find("txtAddDate").Text = "someday"
        Find("txtAddAmtCont").Text = "10"
        Assert.Contains("someday", ClickClosingMessageBox("btnDonation"))
        Assert.Equal(before, Donations("1 = 1").Count)
        Assert.True(form.Visible)
    End Sub

End Class
