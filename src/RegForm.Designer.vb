<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class RegForm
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
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.Title = New System.Windows.Forms.Label
        Me.LastName = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.FirstName = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.CompanyOrgName = New System.Windows.Forms.TextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.MarketingData = New System.Windows.Forms.TextBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.UseData = New System.Windows.Forms.TextBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.EMailAddress = New System.Windows.Forms.TextBox
        Me.SendButton = New System.Windows.Forms.Button
        Me.CancelXButton = New System.Windows.Forms.Button
        Me.Label8 = New System.Windows.Forms.Label
        Me.RegCode = New System.Windows.Forms.TextBox
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PictureBox1
        '
        Me.PictureBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox1.Image = Global.WindowsApplication1.My.Resources.Resources.CIMBanner1
        Me.PictureBox1.Location = New System.Drawing.Point(-2, -1)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(508, 72)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox1.TabIndex = 0
        Me.PictureBox1.TabStop = False
        '
        'Title
        '
        Me.Title.AutoSize = True
        Me.Title.BackColor = System.Drawing.Color.White
        Me.Title.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Title.Location = New System.Drawing.Point(12, 15)
        Me.Title.Name = "Title"
        Me.Title.Size = New System.Drawing.Size(155, 18)
        Me.Title.TabIndex = 1
        Me.Title.Text = "Product Registration"
        '
        'LastName
        '
        Me.LastName.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LastName.Location = New System.Drawing.Point(160, 105)
        Me.LastName.Name = "LastName"
        Me.LastName.Size = New System.Drawing.Size(139, 20)
        Me.LastName.TabIndex = 1
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(157, 89)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(61, 13)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "Last Name:"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(12, 89)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(60, 13)
        Me.Label3.TabIndex = 5
        Me.Label3.Text = "First Name:"
        '
        'FirstName
        '
        Me.FirstName.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FirstName.Location = New System.Drawing.Point(15, 105)
        Me.FirstName.Name = "FirstName"
        Me.FirstName.Size = New System.Drawing.Size(139, 20)
        Me.FirstName.TabIndex = 0
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(12, 131)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(149, 13)
        Me.Label4.TabIndex = 7
        Me.Label4.Text = "Company/Organization Name:"
        '
        'CompanyOrgName
        '
        Me.CompanyOrgName.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CompanyOrgName.Location = New System.Drawing.Point(15, 147)
        Me.CompanyOrgName.Name = "CompanyOrgName"
        Me.CompanyOrgName.Size = New System.Drawing.Size(284, 20)
        Me.CompanyOrgName.TabIndex = 2
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(12, 262)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(187, 13)
        Me.Label5.TabIndex = 9
        Me.Label5.Text = "How did you first learn of this product?"
        '
        'MarketingData
        '
        Me.MarketingData.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MarketingData.Location = New System.Drawing.Point(15, 278)
        Me.MarketingData.Name = "MarketingData"
        Me.MarketingData.Size = New System.Drawing.Size(284, 20)
        Me.MarketingData.TabIndex = 5
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(12, 309)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(230, 13)
        Me.Label6.TabIndex = 11
        Me.Label6.Text = "What type of work will you use this product for?"
        '
        'UseData
        '
        Me.UseData.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UseData.Location = New System.Drawing.Point(15, 325)
        Me.UseData.Multiline = True
        Me.UseData.Name = "UseData"
        Me.UseData.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.UseData.Size = New System.Drawing.Size(284, 67)
        Me.UseData.TabIndex = 6
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(12, 174)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(79, 13)
        Me.Label7.TabIndex = 13
        Me.Label7.Text = "e-Mail Address:"
        '
        'EMailAddress
        '
        Me.EMailAddress.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EMailAddress.Location = New System.Drawing.Point(15, 190)
        Me.EMailAddress.Name = "EMailAddress"
        Me.EMailAddress.Size = New System.Drawing.Size(284, 20)
        Me.EMailAddress.TabIndex = 3
        '
        'SendButton
        '
        Me.SendButton.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.SendButton.Location = New System.Drawing.Point(328, 367)
        Me.SendButton.Name = "SendButton"
        Me.SendButton.Size = New System.Drawing.Size(75, 24)
        Me.SendButton.TabIndex = 7
        Me.SendButton.Text = "Send e-Mail"
        Me.SendButton.UseVisualStyleBackColor = True
        '
        'CancelXButton
        '
        Me.CancelXButton.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.CancelXButton.Location = New System.Drawing.Point(407, 367)
        Me.CancelXButton.Name = "CancelXButton"
        Me.CancelXButton.Size = New System.Drawing.Size(75, 24)
        Me.CancelXButton.TabIndex = 8
        Me.CancelXButton.Text = "Cancel"
        Me.CancelXButton.UseVisualStyleBackColor = True
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(12, 218)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(152, 13)
        Me.Label8.TabIndex = 15
        Me.Label8.Text = "Registration Code (if provided):"
        '
        'RegCode
        '
        Me.RegCode.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RegCode.Location = New System.Drawing.Point(15, 234)
        Me.RegCode.Name = "RegCode"
        Me.RegCode.Size = New System.Drawing.Size(284, 20)
        Me.RegCode.TabIndex = 4
        '
        'RegForm
        '
        Me.AcceptButton = Me.SendButton
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(502, 405)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.RegCode)
        Me.Controls.Add(Me.CancelXButton)
        Me.Controls.Add(Me.SendButton)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.EMailAddress)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.UseData)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.MarketingData)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.CompanyOrgName)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.FirstName)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.LastName)
        Me.Controls.Add(Me.Title)
        Me.Controls.Add(Me.PictureBox1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "RegForm"
        Me.Text = "ZenneNo - Registration"
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Title As System.Windows.Forms.Label
    Friend WithEvents LastName As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents FirstName As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents CompanyOrgName As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents MarketingData As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents UseData As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents EMailAddress As System.Windows.Forms.TextBox
    Friend WithEvents SendButton As System.Windows.Forms.Button
    Friend WithEvents CancelXButton As System.Windows.Forms.Button
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents RegCode As System.Windows.Forms.TextBox
End Class
