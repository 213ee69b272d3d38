Option Strict Off
Option Explicit On

Partial Public Class frmLookupAdd
    Inherits System.Windows.Forms.Form

	'Form overrides dispose to clean up the component list.
	Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
		If Disposing Then
			If Not components Is Nothing Then
				components.Dispose()
			End If
		End If
        MyBase.Dispose(Disposing)
	End Sub
	'Required by the Windows Form Designer
	Private components As System.ComponentModel.IContainer
    Friend WithEvents lblTitle As System.Windows.Forms.Label
    Friend WithEvents lblIdno As System.Windows.Forms.Label
	Friend WithEvents txtIdno As System.Windows.Forms.TextBox
	Friend WithEvents lblName As System.Windows.Forms.Label
	Friend WithEvents txtName As System.Windows.Forms.TextBox
	Friend WithEvents lblDrive As System.Windows.Forms.Label
	Friend WithEvents cboDrive As System.Windows.Forms.ComboBox
    Friend WithEvents btnFirst As System.Windows.Forms.Button
    Friend WithEvents btnLast As System.Windows.Forms.Button
    Friend WithEvents btnNext As System.Windows.Forms.Button
	Friend WithEvents btnPrevious As System.Windows.Forms.Button
	Friend WithEvents grpSelect As System.Windows.Forms.GroupBox
	Friend WithEvents grpDonation As System.Windows.Forms.GroupBox
	Friend WithEvents txtAddIdno As System.Windows.Forms.TextBox
    Friend WithEvents txtAddDrive As System.Windows.Forms.TextBox
    Friend WithEvents btnIdnoDrive As System.Windows.Forms.Button
    Friend WithEvents lblAddDate As System.Windows.Forms.Label
    Friend WithEvents txtAddDate As System.Windows.Forms.TextBox
    Friend WithEvents lblAmtCont As System.Windows.Forms.Label
    Friend WithEvents btnDonation As System.Windows.Forms.Button
    Friend WithEvents txtAddAmtCont As System.Windows.Forms.TextBox
'NOTE: The following procedure is required by the Windows Form Designer
'It can be modified using the Windows Form Designer.
'Do not modify it using the code editor.
<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.lblTitle = New System.Windows.Forms.Label
        Me.grpSelect = New System.Windows.Forms.GroupBox
        Me.lblIdno = New System.Windows.Forms.Label
        Me.txtIdno = New System.Windows.Forms.TextBox
        Me.lblName = New System.Windows.Forms.Label
        Me.txtName = New System.Windows.Forms.TextBox
        Me.lblDrive = New System.Windows.Forms.Label
        Me.cboDrive = New System.Windows.Forms.ComboBox
        Me.btnFirst = New System.Windows.Forms.Button
        Me.btnLast = New System.Windows.Forms.Button
        Me.btnNext = New System.Windows.Forms.Button
        Me.btnPrevious = New System.Windows.Forms.Button
        Me.grpDonation = New System.Windows.Forms.GroupBox
        Me.txtAddIdno = New System.Windows.Forms.TextBox
        Me.txtAddDrive = New System.Windows.Forms.TextBox
        Me.btnIdnoDrive = New System.Windows.Forms.Button
        Me.lblAddDate = New System.Windows.Forms.Label
        Me.txtAddDate = New System.Windows.Forms.TextBox
        Me.lblAmtCont = New System.Windows.Forms.Label
        Me.txtAddAmtCont = New System.Windows.Forms.TextBox
        Me.btnDonation = New System.Windows.Forms.Button
        Me.grpSelect.SuspendLayout()
        Me.grpDonation.SuspendLayout()
        Me.SuspendLayout()
        '
        'lblTitle
        '
        Me.lblTitle.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitle.Location = New System.Drawing.Point(80, 16)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Size = New System.Drawing.Size(296, 40)
        Me.lblTitle.TabIndex = 0
        Me.lblTitle.Text = "Use to Add New Donations"
        '
        'grpSelect
        '
        Me.grpSelect.Controls.Add(Me.btnPrevious)
        Me.grpSelect.Controls.Add(Me.btnNext)
        Me.grpSelect.Controls.Add(Me.btnLast)
        Me.grpSelect.Controls.Add(Me.btnFirst)
        Me.grpSelect.Controls.Add(Me.cboDrive)
        Me.grpSelect.Controls.Add(Me.lblDrive)
        Me.grpSelect.Controls.Add(Me.txtName)
        Me.grpSelect.Controls.Add(Me.lblName)
        Me.grpSelect.Controls.Add(Me.txtIdno)
        Me.grpSelect.Controls.Add(Me.lblIdno)
        Me.grpSelect.Location = New System.Drawing.Point(32, 72)
        Me.grpSelect.Name = "grpSelect"
        Me.grpSelect.Size = New System.Drawing.Size(200, 312)
        Me.grpSelect.TabIndex = 1
        Me.grpSelect.TabStop = False
        Me.grpSelect.Text = "Select Information:"
        '
        'lblIdno
        '
        Me.lblIdno.Location = New System.Drawing.Point(8, 24)
        Me.lblIdno.Name = "lblIdno"
        Me.lblIdno.Size = New System.Drawing.Size(96, 24)
        Me.lblIdno.TabIndex = 0
        Me.lblIdno.Text = "Idno:"
        '
        'txtIdno
        '
        Me.txtIdno.Location = New System.Drawing.Point(16, 48)
        Me.txtIdno.Name = "txtIdno"
        Me.txtIdno.Size = New System.Drawing.Size(120, 20)
        Me.txtIdno.TabIndex = 1
        Me.txtIdno.Text = ""
        '
        'lblName
        '
        Me.lblName.Location = New System.Drawing.Point(16, 88)
        Me.lblName.Name = "lblName"
        Me.lblName.Size = New System.Drawing.Size(72, 24)
        Me.lblName.TabIndex = 2
        Me.lblName.Text = "Name:"
        '
        'txtName
        '
        Me.txtName.Location = New System.Drawing.Point(16, 120)
        Me.txtName.Name = "txtName"
        Me.txtName.Size = New System.Drawing.Size(168, 20)
        Me.txtName.TabIndex = 3
        Me.txtName.Text = ""
        '
        'lblDrive
        '
        Me.lblDrive.Location = New System.Drawing.Point(16, 160)
        Me.lblDrive.Name = "lblDrive"
        Me.lblDrive.Size = New System.Drawing.Size(96, 32)
        Me.lblDrive.TabIndex = 4
        Me.lblDrive.Text = "Drive:"
        '
        'cboDrive
        '
        Me.cboDrive.Location = New System.Drawing.Point(16, 200)
        Me.cboDrive.Name = "cboDrive"
        Me.cboDrive.Size = New System.Drawing.Size(176, 21)
        Me.cboDrive.TabIndex = 5
        '
        'btnFirst
        '
        Me.btnFirst.Location = New System.Drawing.Point(16, 240)
        Me.btnFirst.Name = "btnFirst"
        Me.btnFirst.Size = New System.Drawing.Size(64, 24)
        Me.btnFirst.TabIndex = 6
        Me.btnFirst.Text = "First"
        '
        'btnLast
        '
        Me.btnLast.Location = New System.Drawing.Point(16, 264)
        Me.btnLast.Name = "btnLast"
        Me.btnLast.Size = New System.Drawing.Size(64, 24)
        Me.btnLast.TabIndex = 7
        Me.btnLast.Text = "Last"
        '
        'btnNext
        '
        Me.btnNext.Location = New System.Drawing.Point(120, 240)
        Me.btnNext.Name = "btnNext"
        Me.btnNext.Size = New System.Drawing.Size(56, 24)
        Me.btnNext.TabIndex = 8
        Me.btnNext.Text = "Next"
        '
        'btnPrevious
        '
        Me.btnPrevious.Location = New System.Drawing.Point(120, 264)
        Me.btnPrevious.Name = "btnPrevious"
        Me.btnPrevious.Size = New System.Drawing.Size(56, 24)
        Me.btnPrevious.TabIndex = 9
        Me.btnPrevious.Text = "Previous"
        '
        'grpDonation
        '
        Me.grpDonation.Controls.Add(Me.btnDonation)
        Me.grpDonation.Controls.Add(Me.txtAddAmtCont)
        Me.grpDonation.Controls.Add(Me.lblAmtCont)
        Me.grpDonation.Controls.Add(Me.txtAddDate)
        Me.grpDonation.Controls.Add(Me.lblAddDate)
        Me.grpDonation.Controls.Add(Me.btnIdnoDrive)
        Me.grpDonation.Controls.Add(Me.txtAddDrive)
        Me.grpDonation.Controls.Add(Me.txtAddIdno)
        Me.grpDonation.Location = New System.Drawing.Point(248, 72)
        Me.grpDonation.Name = "grpDonation"
        Me.grpDonation.Size = New System.Drawing.Size(208, 312)
        Me.grpDonation.TabIndex = 2
        Me.grpDonation.TabStop = False
        Me.grpDonation.Text = "Donation to Add"
        '
        'txtAddIdno
        '
        Me.txtAddIdno.Enabled = False
        Me.txtAddIdno.Location = New System.Drawing.Point(16, 32)
        Me.txtAddIdno.Name = "txtAddIdno"
        Me.txtAddIdno.Size = New System.Drawing.Size(80, 20)
        Me.txtAddIdno.TabIndex = 0
        Me.txtAddIdno.Text = ""
        '
        'txtAddDrive
        '
        Me.txtAddDrive.Enabled = False
        Me.txtAddDrive.Location = New System.Drawing.Point(112, 32)
        Me.txtAddDrive.Name = "txtAddDrive"
        Me.txtAddDrive.Size = New System.Drawing.Size(80, 20)
        Me.txtAddDrive.TabIndex = 1
        Me.txtAddDrive.Text = ""
        '
        'btnIdnoDrive
        '
        Me.btnIdnoDrive.Location = New System.Drawing.Point(32, 216)
        Me.btnIdnoDrive.Name = "btnIdnoDrive"
        Me.btnIdnoDrive.Size = New System.Drawing.Size(136, 32)
        Me.btnIdnoDrive.TabIndex = 2
        Me.btnIdnoDrive.Text = "Get Idno and Drive"
        '
        'lblAddDate
        '
        Me.lblAddDate.Location = New System.Drawing.Point(24, 72)
        Me.lblAddDate.Name = "lblAddDate"
        Me.lblAddDate.Size = New System.Drawing.Size(112, 24)
        Me.lblAddDate.TabIndex = 3
        Me.lblAddDate.Text = "Date of Contribution:"
        '
        'txtAddDate
        '
        Me.txtAddDate.Location = New System.Drawing.Point(24, 96)
        Me.txtAddDate.Name = "txtAddDate"
        Me.txtAddDate.Size = New System.Drawing.Size(112, 20)
        Me.txtAddDate.TabIndex = 4
        Me.txtAddDate.Text = ""
        '
        'lblAmtCont
        '
        Me.lblAmtCont.Location = New System.Drawing.Point(24, 136)
        Me.lblAmtCont.Name = "lblAmtCont"
        Me.lblAmtCont.Size = New System.Drawing.Size(128, 24)
        Me.lblAmtCont.TabIndex = 5
        Me.lblAmtCont.Text = "Amount of Contribution:"
        '
        'txtAddAmtCont
        '
        Me.txtAddAmtCont.Location = New System.Drawing.Point(24, 160)
        Me.txtAddAmtCont.Name = "txtAddAmtCont"
        Me.txtAddAmtCont.Size = New System.Drawing.Size(112, 20)
        Me.txtAddAmtCont.TabIndex = 6
        Me.txtAddAmtCont.Text = ""
        '
        'btnDonation
        '
        Me.btnDonation.Location = New System.Drawing.Point(32, 248)
        Me.btnDonation.Name = "btnDonation"
        Me.btnDonation.Size = New System.Drawing.Size(136, 32)
        Me.btnDonation.TabIndex = 7
        Me.btnDonation.Text = "Add Donation"
        '
        'frmLookupAdd
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(480, 446)
        Me.Controls.Add(Me.grpDonation)
        Me.Controls.Add(Me.grpSelect)
        Me.Controls.Add(Me.lblTitle)
        Me.Name = "frmLookupAdd"
        Me.Text = "Lookup and Add"
        Me.grpSelect.ResumeLayout(False)
        Me.grpDonation.ResumeLayout(False)
        Me.ResumeLayout(False)

End Sub

End Class
