<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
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
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.pic_Mail_Logo = New System.Windows.Forms.PictureBox()
        Me.chck_Show_Logo = New System.Windows.Forms.CheckBox()
        Me.txt_First = New System.Windows.Forms.TextBox()
        Me.txt_Last = New System.Windows.Forms.TextBox()
        Me.txt_Street = New System.Windows.Forms.TextBox()
        Me.txt_City = New System.Windows.Forms.TextBox()
        Me.txt_State = New System.Windows.Forms.TextBox()
        Me.txt_Zip = New System.Windows.Forms.TextBox()
        Me.lbl_First = New System.Windows.Forms.Label()
        Me.lbl_Last = New System.Windows.Forms.Label()
        Me.lbl_Street = New System.Windows.Forms.Label()
        Me.lbl_City = New System.Windows.Forms.Label()
        Me.lbl_State = New System.Windows.Forms.Label()
        Me.lbl_Zip = New System.Windows.Forms.Label()
        Me.btn_Submit = New System.Windows.Forms.Button()
        Me.btn_Clear = New System.Windows.Forms.Button()
        Me.btn_Exit = New System.Windows.Forms.Button()
        Me.sts_Pro_By = New System.Windows.Forms.StatusStrip()
        Me.stsl_Pro_By = New System.Windows.Forms.ToolStripStatusLabel()
        CType(Me.pic_Mail_Logo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.sts_Pro_By.SuspendLayout()
        Me.SuspendLayout()
        '
        'pic_Mail_Logo
        '
        Me.pic_Mail_Logo.Image = CType(resources.GetObject("pic_Mail_Logo.Image"), System.Drawing.Image)
        Me.pic_Mail_Logo.Location = New System.Drawing.Point(1, 2)
        Me.pic_Mail_Logo.Name = "pic_Mail_Logo"
        Me.pic_Mail_Logo.Size = New System.Drawing.Size(282, 75)
        Me.pic_Mail_Logo.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.pic_Mail_Logo.TabIndex = 0
        Me.pic_Mail_Logo.TabStop = False
        '
        'chck_Show_Logo
        '
        Me.chck_Show_Logo.AutoSize = True
        Me.chck_Show_Logo.Checked = True
        Me.chck_Show_Logo.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chck_Show_Logo.Location = New System.Drawing.Point(12, 83)
        Me.chck_Show_Logo.Name = "chck_Show_Logo"
        Me.chck_Show_Logo.Size = New System.Drawing.Size(80, 17)
        Me.chck_Show_Logo.TabIndex = 1
        Me.chck_Show_Logo.Text = "Show Logo"
        Me.chck_Show_Logo.UseVisualStyleBackColor = True
        '
        'txt_First
        '
        Me.txt_First.Location = New System.Drawing.Point(77, 165)
        Me.txt_First.Name = "txt_First"
        Me.txt_First.Size = New System.Drawing.Size(100, 20)
        Me.txt_First.TabIndex = 2
        '
        'txt_Last
        '
        Me.txt_Last.Location = New System.Drawing.Point(77, 191)
        Me.txt_Last.Name = "txt_Last"
        Me.txt_Last.Size = New System.Drawing.Size(100, 20)
        Me.txt_Last.TabIndex = 3
        '
        'txt_Street
        '
        Me.txt_Street.Location = New System.Drawing.Point(77, 217)
        Me.txt_Street.Name = "txt_Street"
        Me.txt_Street.Size = New System.Drawing.Size(100, 20)
        Me.txt_Street.TabIndex = 4
        '
        'txt_City
        '
        Me.txt_City.Location = New System.Drawing.Point(77, 243)
        Me.txt_City.Name = "txt_City"
        Me.txt_City.Size = New System.Drawing.Size(100, 20)
        Me.txt_City.TabIndex = 5
        '
        'txt_State
        '
        Me.txt_State.Location = New System.Drawing.Point(77, 269)
        Me.txt_State.Name = "txt_State"
        Me.txt_State.Size = New System.Drawing.Size(100, 20)
        Me.txt_State.TabIndex = 6
        '
        'txt_Zip
        '
        Me.txt_Zip.Location = New System.Drawing.Point(77, 295)
        Me.txt_Zip.Name = "txt_Zip"
        Me.txt_Zip.Size = New System.Drawing.Size(100, 20)
        Me.txt_Zip.TabIndex = 7
        '
        'lbl_First
        '
        Me.lbl_First.AutoSize = True
        Me.lbl_First.Location = New System.Drawing.Point(14, 168)
        Me.lbl_First.Name = "lbl_First"
        Me.lbl_First.Size = New System.Drawing.Size(57, 13)
        Me.lbl_First.TabIndex = 14
        Me.lbl_First.Text = "First Name"
        '
        'lbl_Last
        '
        Me.lbl_Last.AutoSize = True
        Me.lbl_Last.Location = New System.Drawing.Point(12, 194)
        Me.lbl_Last.Name = "lbl_Last"
        Me.lbl_Last.Size = New System.Drawing.Size(58, 13)
        Me.lbl_Last.TabIndex = 15
        Me.lbl_Last.Text = "Last Name"
        '
        'lbl_Street
        '
        Me.lbl_Street.AutoSize = True
        Me.lbl_Street.Location = New System.Drawing.Point(35, 220)
        Me.lbl_Street.Name = "lbl_Street"
        Me.lbl_Street.Size = New System.Drawing.Size(35, 13)
        Me.lbl_Street.TabIndex = 16
        Me.lbl_Street.Text = "Street"
        '
        'lbl_City
        '
        Me.lbl_City.AutoSize = True
        Me.lbl_City.Location = New System.Drawing.Point(46, 246)
        Me.lbl_City.Name = "lbl_City"
        Me.lbl_City.Size = New System.Drawing.Size(24, 13)
        Me.lbl_City.TabIndex = 17
        Me.lbl_City.Text = "City"
        '
        'lbl_State
        '
        Me.lbl_State.AutoSize = True
        Me.lbl_State.Location = New System.Drawing.Point(39, 272)
        Me.lbl_State.Name = "lbl_State"
        Me.lbl_State.Size = New System.Drawing.Size(32, 13)
        Me.lbl_State.TabIndex = 18
        Me.lbl_State.Text = "State"
        '
        'lbl_Zip
        '
        Me.lbl_Zip.AutoSize = True
        Me.lbl_Zip.Location = New System.Drawing.Point(21, 298)
        Me.lbl_Zip.Name = "lbl_Zip"
        Me.lbl_Zip.Size = New System.Drawing.Size(50, 13)
        Me.lbl_Zip.TabIndex = 19
        Me.lbl_Zip.Text = "Zip Code"
        '
        'btn_Submit
        '
        Me.btn_Submit.Location = New System.Drawing.Point(77, 338)
        Me.btn_Submit.Name = "btn_Submit"
        Me.btn_Submit.Size = New System.Drawing.Size(75, 23)
        Me.btn_Submit.TabIndex = 8
        Me.btn_Submit.Text = "Submit"
        Me.btn_Submit.UseVisualStyleBackColor = True
        '
        'btn_Clear
        '
        Me.btn_Clear.Location = New System.Drawing.Point(77, 367)
        Me.btn_Clear.Name = "btn_Clear"
        Me.btn_Clear.Size = New System.Drawing.Size(75, 23)
        Me.btn_Clear.TabIndex = 9
        Me.btn_Clear.Text = "Clear"
        Me.btn_Clear.UseVisualStyleBackColor = True
        '
        'btn_Exit
        '
        Me.btn_Exit.Location = New System.Drawing.Point(713, 402)
        Me.btn_Exit.Name = "btn_Exit"
        Me.btn_Exit.Size = New System.Drawing.Size(75, 23)
        Me.btn_Exit.TabIndex = 10
        Me.btn_Exit.Text = "Exit"
        Me.btn_Exit.UseVisualStyleBackColor = True
        '
        'sts_Pro_By
        '
        Me.sts_Pro_By.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.stsl_Pro_By})
        Me.sts_Pro_By.Location = New System.Drawing.Point(0, 428)
        Me.sts_Pro_By.Name = "sts_Pro_By"
        Me.sts_Pro_By.Size = New System.Drawing.Size(800, 22)
        Me.sts_Pro_By.TabIndex = 17
        Me.sts_Pro_By.Text = "Programmed by: Jordan Pike"
        '
        'stsl_Pro_By
        '
        Me.stsl_Pro_By.Name = "stsl_Pro_By"
        Me.stsl_Pro_By.Size = New System.Drawing.Size(173, 17)
        Me.stsl_Pro_By.Text = "Programmed by: Jordan Pike"
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(800, 450)
        Me.Controls.Add(Me.sts_Pro_By)
        Me.Controls.Add(Me.btn_Exit)
        Me.Controls.Add(Me.btn_Clear)
        Me.Controls.Add(Me.btn_Submit)
        Me.Controls.Add(Me.lbl_Zip)
        Me.Controls.Add(Me.lbl_State)
        Me.Controls.Add(Me.lbl_City)
        Me.Controls.Add(Me.lbl_Street)
        Me.Controls.Add(Me.lbl_Last)
        Me.Controls.Add(Me.lbl_First)
        Me.Controls.Add(Me.txt_Zip)
        Me.Controls.Add(Me.txt_State)
        Me.Controls.Add(Me.txt_City)
        Me.Controls.Add(Me.txt_Street)
        Me.Controls.Add(Me.txt_Last)
        Me.Controls.Add(Me.txt_First)
        Me.Controls.Add(Me.chck_Show_Logo)
        Me.Controls.Add(Me.pic_Mail_Logo)
        Me.Name = "Form1"
        Me.Text = "Mailing Labels"
        CType(Me.pic_Mail_Logo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.sts_Pro_By.ResumeLayout(False)
        Me.sts_Pro_By.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents pic_Mail_Logo As PictureBox
    Friend WithEvents chck_Show_Logo As CheckBox
    Friend WithEvents txt_First As TextBox
    Friend WithEvents txt_Last As TextBox
    Friend WithEvents txt_Street As TextBox
    Friend WithEvents txt_City As TextBox
    Friend WithEvents txt_State As TextBox
    Friend WithEvents txt_Zip As TextBox
    Friend WithEvents lbl_First As Label
    Friend WithEvents lbl_Last As Label
    Friend WithEvents lbl_Street As Label
    Friend WithEvents lbl_City As Label
    Friend WithEvents lbl_State As Label
    Friend WithEvents lbl_Zip As Label
    Friend WithEvents btn_Submit As Button
    Friend WithEvents btn_Clear As Button
    Friend WithEvents btn_Exit As Button
    Friend WithEvents sts_Pro_By As StatusStrip
    Friend WithEvents stsl_Pro_By As ToolStripStatusLabel
End Class
