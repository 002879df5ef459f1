<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.LabelTitle = New System.Windows.Forms.Label()
        Me.TextBoxTotalRooms = New System.Windows.Forms.TextBox()
        Me.TextBoxTotalOccupied = New System.Windows.Forms.TextBox()
        Me.TextBoxTotalVacant = New System.Windows.Forms.TextBox()
        Me.TextBoxOccRate = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.ButtonInputData = New System.Windows.Forms.Button()
        Me.ListBoxOccupied = New System.Windows.Forms.ListBox()
        Me.ListBoxVacant = New System.Windows.Forms.ListBox()
        Me.LabelOccupiedperFloor = New System.Windows.Forms.Label()
        Me.LabelVacantperFloor = New System.Windows.Forms.Label()
        Me.ButtonExit = New System.Windows.Forms.Button()
        Me.ButtonClear = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'LabelTitle
        '
        Me.LabelTitle.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelTitle.Font = New System.Drawing.Font("OCR A Extended", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelTitle.ForeColor = System.Drawing.Color.PapayaWhip
        Me.LabelTitle.Location = New System.Drawing.Point(147, 9)
        Me.LabelTitle.Name = "LabelTitle"
        Me.LabelTitle.Size = New System.Drawing.Size(571, 43)
        Me.LabelTitle.TabIndex = 0
        Me.LabelTitle.Text = "Galaxy Hotel Occupancy Calculator"
        Me.LabelTitle.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TextBoxTotalRooms
        '
        Me.TextBoxTotalRooms.BackColor = System.Drawing.Color.Black
        Me.TextBoxTotalRooms.Font = New System.Drawing.Font("OCR A Extended", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxTotalRooms.ForeColor = System.Drawing.Color.PapayaWhip
        Me.TextBoxTotalRooms.Location = New System.Drawing.Point(489, 315)
        Me.TextBoxTotalRooms.Name = "TextBoxTotalRooms"
        Me.TextBoxTotalRooms.Size = New System.Drawing.Size(130, 27)
        Me.TextBoxTotalRooms.TabIndex = 1
        Me.TextBoxTotalRooms.TabStop = False
        Me.TextBoxTotalRooms.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBoxTotalOccupied
        '
        Me.TextBoxTotalOccupied.BackColor = System.Drawing.Color.Black
        Me.TextBoxTotalOccupied.Font = New System.Drawing.Font("OCR A Extended", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxTotalOccupied.ForeColor = System.Drawing.Color.PapayaWhip
        Me.TextBoxTotalOccupied.Location = New System.Drawing.Point(489, 348)
        Me.TextBoxTotalOccupied.Name = "TextBoxTotalOccupied"
        Me.TextBoxTotalOccupied.Size = New System.Drawing.Size(130, 27)
        Me.TextBoxTotalOccupied.TabIndex = 2
        Me.TextBoxTotalOccupied.TabStop = False
        Me.TextBoxTotalOccupied.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBoxTotalVacant
        '
        Me.TextBoxTotalVacant.BackColor = System.Drawing.Color.Black
        Me.TextBoxTotalVacant.Font = New System.Drawing.Font("OCR A Extended", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxTotalVacant.ForeColor = System.Drawing.Color.PapayaWhip
        Me.TextBoxTotalVacant.Location = New System.Drawing.Point(489, 381)
        Me.TextBoxTotalVacant.Name = "TextBoxTotalVacant"
        Me.TextBoxTotalVacant.Size = New System.Drawing.Size(130, 27)
        Me.TextBoxTotalVacant.TabIndex = 3
        Me.TextBoxTotalVacant.TabStop = False
        Me.TextBoxTotalVacant.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBoxOccRate
        '
        Me.TextBoxOccRate.BackColor = System.Drawing.Color.Black
        Me.TextBoxOccRate.Font = New System.Drawing.Font("OCR A Extended", 36.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxOccRate.ForeColor = System.Drawing.Color.PapayaWhip
        Me.TextBoxOccRate.Location = New System.Drawing.Point(489, 414)
        Me.TextBoxOccRate.Name = "TextBoxOccRate"
        Me.TextBoxOccRate.Size = New System.Drawing.Size(229, 57)
        Me.TextBoxOccRate.TabIndex = 4
        Me.TextBoxOccRate.TabStop = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("OCR A Extended", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.PapayaWhip
        Me.Label1.Location = New System.Drawing.Point(224, 318)
        Me.Label1.Name = "Label1"
        Me.Label1.Padding = New System.Windows.Forms.Padding(2)
        Me.Label1.Size = New System.Drawing.Size(134, 24)
        Me.Label1.TabIndex = 5
        Me.Label1.Text = "Total Rooms"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("OCR A Extended", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.PapayaWhip
        Me.Label2.Location = New System.Drawing.Point(224, 351)
        Me.Label2.Name = "Label2"
        Me.Label2.Padding = New System.Windows.Forms.Padding(2)
        Me.Label2.Size = New System.Drawing.Size(167, 24)
        Me.Label2.TabIndex = 6
        Me.Label2.Text = "Total Occupied"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("OCR A Extended", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.PapayaWhip
        Me.Label3.Location = New System.Drawing.Point(224, 384)
        Me.Label3.Name = "Label3"
        Me.Label3.Padding = New System.Windows.Forms.Padding(2)
        Me.Label3.Size = New System.Drawing.Size(145, 24)
        Me.Label3.TabIndex = 7
        Me.Label3.Text = "Total Vacant"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("OCR A Extended", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.PapayaWhip
        Me.Label4.Location = New System.Drawing.Point(223, 435)
        Me.Label4.Name = "Label4"
        Me.Label4.Padding = New System.Windows.Forms.Padding(2)
        Me.Label4.Size = New System.Drawing.Size(241, 33)
        Me.Label4.TabIndex = 8
        Me.Label4.Text = "Occupancy Rate"
        '
        'ButtonInputData
        '
        Me.ButtonInputData.BackColor = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(92, Byte), Integer), CType(CType(3, Byte), Integer))
        Me.ButtonInputData.FlatAppearance.BorderColor = System.Drawing.Color.PapayaWhip
        Me.ButtonInputData.Font = New System.Drawing.Font("OCR A Extended", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonInputData.ForeColor = System.Drawing.Color.White
        Me.ButtonInputData.Location = New System.Drawing.Point(228, 65)
        Me.ButtonInputData.Name = "ButtonInputData"
        Me.ButtonInputData.Padding = New System.Windows.Forms.Padding(3)
        Me.ButtonInputData.Size = New System.Drawing.Size(418, 43)
        Me.ButtonInputData.TabIndex = 1
        Me.ButtonInputData.Text = "I would like to enter numbers"
        Me.ButtonInputData.UseVisualStyleBackColor = False
        '
        'ListBoxOccupied
        '
        Me.ListBoxOccupied.BackColor = System.Drawing.Color.MidnightBlue
        Me.ListBoxOccupied.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ListBoxOccupied.Font = New System.Drawing.Font("OCR A Extended", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListBoxOccupied.ForeColor = System.Drawing.Color.PapayaWhip
        Me.ListBoxOccupied.FormattingEnabled = True
        Me.ListBoxOccupied.ItemHeight = 17
        Me.ListBoxOccupied.Location = New System.Drawing.Point(249, 158)
        Me.ListBoxOccupied.Name = "ListBoxOccupied"
        Me.ListBoxOccupied.Size = New System.Drawing.Size(130, 138)
        Me.ListBoxOccupied.TabIndex = 10
        '
        'ListBoxVacant
        '
        Me.ListBoxVacant.BackColor = System.Drawing.Color.MidnightBlue
        Me.ListBoxVacant.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ListBoxVacant.Font = New System.Drawing.Font("OCR A Extended", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListBoxVacant.ForeColor = System.Drawing.Color.PapayaWhip
        Me.ListBoxVacant.FormattingEnabled = True
        Me.ListBoxVacant.ItemHeight = 17
        Me.ListBoxVacant.Location = New System.Drawing.Point(489, 158)
        Me.ListBoxVacant.Name = "ListBoxVacant"
        Me.ListBoxVacant.Size = New System.Drawing.Size(130, 138)
        Me.ListBoxVacant.TabIndex = 11
        '
        'LabelOccupiedperFloor
        '
        Me.LabelOccupiedperFloor.AutoSize = True
        Me.LabelOccupiedperFloor.BackColor = System.Drawing.Color.MidnightBlue
        Me.LabelOccupiedperFloor.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelOccupiedperFloor.Font = New System.Drawing.Font("OCR A Extended", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelOccupiedperFloor.ForeColor = System.Drawing.Color.PapayaWhip
        Me.LabelOccupiedperFloor.Location = New System.Drawing.Point(262, 120)
        Me.LabelOccupiedperFloor.Name = "LabelOccupiedperFloor"
        Me.LabelOccupiedperFloor.Padding = New System.Windows.Forms.Padding(2)
        Me.LabelOccupiedperFloor.Size = New System.Drawing.Size(103, 26)
        Me.LabelOccupiedperFloor.TabIndex = 12
        Me.LabelOccupiedperFloor.Text = "Occupied"
        Me.LabelOccupiedperFloor.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelVacantperFloor
        '
        Me.LabelVacantperFloor.AutoSize = True
        Me.LabelVacantperFloor.BackColor = System.Drawing.Color.MidnightBlue
        Me.LabelVacantperFloor.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelVacantperFloor.Font = New System.Drawing.Font("OCR A Extended", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelVacantperFloor.ForeColor = System.Drawing.Color.PapayaWhip
        Me.LabelVacantperFloor.Location = New System.Drawing.Point(510, 120)
        Me.LabelVacantperFloor.Name = "LabelVacantperFloor"
        Me.LabelVacantperFloor.Padding = New System.Windows.Forms.Padding(2)
        Me.LabelVacantperFloor.Size = New System.Drawing.Size(81, 26)
        Me.LabelVacantperFloor.TabIndex = 13
        Me.LabelVacantperFloor.Text = "Vacant"
        Me.LabelVacantperFloor.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ButtonExit
        '
        Me.ButtonExit.BackColor = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(92, Byte), Integer), CType(CType(3, Byte), Integer))
        Me.ButtonExit.FlatAppearance.BorderColor = System.Drawing.Color.PapayaWhip
        Me.ButtonExit.Font = New System.Drawing.Font("OCR A Extended", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonExit.ForeColor = System.Drawing.Color.White
        Me.ButtonExit.Location = New System.Drawing.Point(683, 501)
        Me.ButtonExit.Name = "ButtonExit"
        Me.ButtonExit.Padding = New System.Windows.Forms.Padding(3)
        Me.ButtonExit.Size = New System.Drawing.Size(147, 43)
        Me.ButtonExit.TabIndex = 3
        Me.ButtonExit.Text = "EXIT"
        Me.ButtonExit.UseVisualStyleBackColor = False
        '
        'ButtonClear
        '
        Me.ButtonClear.BackColor = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(92, Byte), Integer), CType(CType(3, Byte), Integer))
        Me.ButtonClear.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.ButtonClear.FlatAppearance.BorderColor = System.Drawing.Color.PapayaWhip
        Me.ButtonClear.Font = New System.Drawing.Font("OCR A Extended", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonClear.ForeColor = System.Drawing.Color.White
        Me.ButtonClear.Location = New System.Drawing.Point(489, 501)
        Me.ButtonClear.Name = "ButtonClear"
        Me.ButtonClear.Padding = New System.Windows.Forms.Padding(3)
        Me.ButtonClear.Size = New System.Drawing.Size(151, 43)
        Me.ButtonClear.TabIndex = 2
        Me.ButtonClear.Text = "Clear"
        Me.ButtonClear.UseVisualStyleBackColor = False
        '
        'Form1
        '
        Me.AcceptButton = Me.ButtonInputData
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Black
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.CancelButton = Me.ButtonClear
        Me.ClientSize = New System.Drawing.Size(865, 556)
        Me.Controls.Add(Me.ButtonClear)
        Me.Controls.Add(Me.ButtonExit)
        Me.Controls.Add(Me.LabelVacantperFloor)
        Me.Controls.Add(Me.LabelOccupiedperFloor)
        Me.Controls.Add(Me.ListBoxVacant)
        Me.Controls.Add(Me.ListBoxOccupied)
        Me.Controls.Add(Me.ButtonInputData)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.TextBoxOccRate)
        Me.Controls.Add(Me.TextBoxTotalVacant)
        Me.Controls.Add(Me.TextBoxTotalOccupied)
        Me.Controls.Add(Me.TextBoxTotalRooms)
        Me.Controls.Add(Me.LabelTitle)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Form1"
        Me.Text = "Galaxy Hotel Occupancy Calculator"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents LabelTitle As Label
    Friend WithEvents TextBoxTotalRooms As TextBox
    Friend WithEvents TextBoxTotalOccupied As TextBox
    Friend WithEvents TextBoxTotalVacant As TextBox
    Friend WithEvents TextBoxOccRate As TextBox
    Friend WithEvents Label1 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents ButtonInputData As Button
    Friend WithEvents ListBoxOccupied As ListBox
    Friend WithEvents ListBoxVacant As ListBox
    Friend WithEvents LabelOccupiedperFloor As Label
    Friend WithEvents LabelVacantperFloor As Label
    Friend WithEvents ButtonExit As Button
    Friend WithEvents ButtonClear As Button

End Class
