Option Strict Off
Option Explicit On

Imports System.Data.OleDb

Partial Public Class frmLookupAdd

	Public Sub New()
		MyBase.New()

		'This call is required by the Windows Form Designer.
		InitializeComponent()
	End Sub
    '==========================
    Dim donorDT As New DataTable
    Dim driveDT As New DataTable
    Dim donationDT As New DataTable
    Dim rowIndx As Integer
    Public Structure IdnoName
        Dim aIdno As String
        Dim aName As String
    End Structure
    ''' <summary>
    ''' Upper bound 2 gives three elements, indexes 0 to 2.
    ''' </summary>
    Dim IdnoNameArray(2) As IdnoName
    '==========================

    Private Sub frmLookupAdd_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        dataAdapterDonor.Fill(donorDT)
        dataAdapterDrive.Fill(driveDT)

        'set up command builder and data adapter for the Donation table
        dataAdapterDonation.SelectCommand = New OleDbCommand(sqlStrDonation, connDonor)
        ' The builder generates its insert command from the SelectCommand set just above, which is
        ' what lets Update at the end of btnDonation_Click insert new rows.
        commandbuilderDonation = New OleDbCommandBuilder(dataAdapterDonation)
        'used to add Donations
        dataAdapterDonation.Fill(donationDT)

        'variables used to fill Array with Idnos and Names of the Drives.
        'aIdno and aName correspond to IdnoNameArray(n).aIdno and
        'IdnoNameArray(n).aName where (n=0,1 or 2)
        FillArray()


        'FillCombo fills the combo box with the strings in DDriveName and the values
        'in DDriveNo. DDriveNo and DDriveName are fields in the Drive2000 table

        'The DDriveNo value for DDriveName= Lunch Drive is 2, for
        'DDriveName=Shelter Drive is 3, and for DDriveName=Child's Drive is 1

        'This information is in the donor2000 file

        'The Array was filled with IdNo and the corresponsing Name 
        'IdnoNameArray(0).aIdno="1" corresponds to aName="Children's Drive"
        'IdnoNameArray(1).aIdno="2" corresponds to aName="Lunch Drive"
        'IdnoNameArray(2).aIdno="3" corresponds to aName="Shelter Drive"

        FillCombo()

        ' Shows row 0 at startup, so an empty Donor2000 table throws here.
        FillTextBoxes()

    End Sub
    Sub FillTextBoxes()
        'display in textboxes information from table at position rowIndx
        txtIdno.Text = donorDT.Rows(rowIndx).Item("DIdno")
        txtName.Text = donorDT.Rows(rowIndx).Item("DName")
    End Sub

    Sub FillArray()
        'Fill array from Idnos and Names of Drives.  (Donors2000 and Drive2000)

        'assign idnos
        IdnoNameArray(0).aIdno = "1"
        IdnoNameArray(1).aIdno = "2"
        IdnoNameArray(2).aIdno = "3"

        'assign names
        IdnoNameArray(0).aName = "Children's Drive"
        IdnoNameArray(1).aName = "Lunch Drive"
        IdnoNameArray(2).aName = "Shelter Drive"
    End Sub

    Sub FillCombo()
        'display drive name and use drive number as the "value"
        cboDrive.DisplayMember = "DDriveName"
        cboDrive.ValueMember = "DDriveNo"
        ' DataSource is set last so the list binds once, using the display and value members
        ' already chosen.
        cboDrive.DataSource = driveDT
    End Sub

    Private Sub btnFirst_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFirst.Click
        rowIndx = 0
        FillTextBoxes()
    End Sub

    Private Sub btnNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNext.Click
        ' Past the last row, Next wraps to the first.
        If rowIndx < donorDT.Rows.Count - 1 Then
            rowIndx = rowIndx + 1
            FillTextBoxes()
        Else
            rowIndx = 0
            FillTextBoxes()
        End If
    End Sub

    Private Sub btnLast_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLast.Click
        ' An empty table makes this -1.
        rowIndx = donorDT.Rows.Count - 1
        FillTextBoxes()
    End Sub

    Private Sub btnPrevious_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrevious.Click

        ' Previous stops at the first row instead of wrapping.
        If rowIndx > 0 Then
            rowIndx = rowIndx - 1
            FillTextBoxes()
        Else
            rowIndx = 0
            FillTextBoxes()
        End If

    End Sub

    Private Sub btnIdnoDrive_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnIdnoDrive.Click
        'it was not convenient or possible at the time the program was written to use a Bind statement for adding data to a table (at least not easy)
        'instead, places idno and drive in text boxes
        'instead it is possible to use tables and then get the idno and drive codes from the indexes of the selected values
        'Or us dataset and use the fields in Drive2000 as normalized tables linked as master file to a detail table by primary key to foreign key relationship
        'I didn't know how to do this so "uncooked" it to get the program to work and took longer
        'Given a combo box and a list in an array we correlate the two.  For given selection in combo box we use the index to get the idno and drive code
        'If a table is used as the source for the combo box we can use the index of the list in the comob box to get the corresponding drive code and idno from the arry
        txtAddIdno.Text = txtIdno.Text
        ' SelectedIndex is used as the array position, so the combo list must hold the three
        ' drives in the same order as FillArray; with nothing selected the index is -1 and this
        ' line throws.
        txtAddDrive.Text = IdnoNameArray(cboDrive.SelectedIndex).aIdno
    End Sub

    Private Sub btnDonation_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDonation.Click
        Dim drDonationRow As DataRow

        drDonationRow = donationDT.NewRow
        'construct donation datarow from textboxes
        drDonationRow("DIdno") = txtAddIdno.Text
        ' The text is converted to the column's type when assigned; text that won't convert, or a
        ' non-numeric amount, is reported and no row is added, so nothing is saved.
        Try
            drDonationRow("DDriveNo") = txtAddDrive.Text
            drDonationRow("DDateCont") = txtAddDate.Text
            drDonationRow("DAmtCont") = CDbl(txtAddAmtCont.Text)
        Catch ex As Exception
            MsgBox(ex.Message)
            Exit Sub
        End Try

        'add datarow to source table
        donationDT.Rows.Add(drDonationRow)

        'check
        MsgBox(donationDT.Rows(donationDT.Rows.Count - 1)("DAmtCont"))

        'update database
        Try
            ' Only rows in the Added state are inserted; if Update throws, the row stays Added in
            ' donationDT and is sent again on the next save.
            dataAdapterDonation.Update(donationDT)
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try

    End Sub

End Class
