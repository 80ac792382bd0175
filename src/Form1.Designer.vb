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
        Me.pbBPassFore = New System.Windows.Forms.PictureBox()
        Me.pbRCancel = New System.Windows.Forms.PictureBox()
        Me.pbBCancel = New System.Windows.Forms.PictureBox()
        Me.pbBPassCross = New System.Windows.Forms.PictureBox()
        Me.pbRPassCross = New System.Windows.Forms.PictureBox()
        Me.pbRPassFore = New System.Windows.Forms.PictureBox()
        Me.pbBPassError = New System.Windows.Forms.PictureBox()
        Me.pbRPassError = New System.Windows.Forms.PictureBox()
        Me.PictureBox9 = New System.Windows.Forms.PictureBox()
        Me.PictureBox10 = New System.Windows.Forms.PictureBox()
        Me.nupBCross = New System.Windows.Forms.NumericUpDown()
        Me.nupBFore = New System.Windows.Forms.NumericUpDown()
        Me.nupBError = New System.Windows.Forms.NumericUpDown()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.nupRError = New System.Windows.Forms.NumericUpDown()
        Me.nupRFore = New System.Windows.Forms.NumericUpDown()
        Me.nupRCross = New System.Windows.Forms.NumericUpDown()
        CType(Me.pbBPassFore, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbRCancel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbBCancel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbBPassCross, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbRPassCross, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbRPassFore, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbBPassError, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbRPassError, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nupBCross, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nupBFore, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nupBError, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nupRError, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nupRFore, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nupRCross, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'pbBPassFore
        '
        Me.pbBPassFore.BackColor = System.Drawing.Color.Transparent
        Me.pbBPassFore.BackgroundImage = CType(resources.GetObject("pbBPassFore.BackgroundImage"), System.Drawing.Image)
        Me.pbBPassFore.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.pbBPassFore.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pbBPassFore.Location = New System.Drawing.Point(254, 28)
        Me.pbBPassFore.Name = "pbBPassFore"
        Me.pbBPassFore.Size = New System.Drawing.Size(65, 77)
        Me.pbBPassFore.TabIndex = 1
        Me.pbBPassFore.TabStop = False
        '
        'pbRCancel
        '
        Me.pbRCancel.BackColor = System.Drawing.Color.Transparent
        Me.pbRCancel.BackgroundImage = CType(resources.GetObject("pbRCancel.BackgroundImage"), System.Drawing.Image)
        Me.pbRCancel.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.pbRCancel.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pbRCancel.Location = New System.Drawing.Point(483, 302)
        Me.pbRCancel.Name = "pbRCancel"
        Me.pbRCancel.Size = New System.Drawing.Size(65, 77)
        Me.pbRCancel.TabIndex = 2
        Me.pbRCancel.TabStop = False
        '
        'pbBCancel
        '
        Me.pbBCancel.BackColor = System.Drawing.Color.Transparent
        Me.pbBCancel.BackgroundImage = CType(resources.GetObject("pbBCancel.BackgroundImage"), System.Drawing.Image)
        Me.pbBCancel.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.pbBCancel.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pbBCancel.Location = New System.Drawing.Point(31, 28)
        Me.pbBCancel.Name = "pbBCancel"
        Me.pbBCancel.Size = New System.Drawing.Size(65, 77)
        Me.pbBCancel.TabIndex = 3
        Me.pbBCancel.TabStop = False
        '
        'pbBPassCross
        '
        Me.pbBPassCross.BackColor = System.Drawing.Color.Transparent
        Me.pbBPassCross.BackgroundImage = CType(resources.GetObject("pbBPassCross.BackgroundImage"), System.Drawing.Image)
        Me.pbBPassCross.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.pbBPassCross.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pbBPassCross.Location = New System.Drawing.Point(183, 111)
        Me.pbBPassCross.Name = "pbBPassCross"
        Me.pbBPassCross.Size = New System.Drawing.Size(65, 77)
        Me.pbBPassCross.TabIndex = 4
        Me.pbBPassCross.TabStop = False
        '
        'pbRPassCross
        '
        Me.pbRPassCross.BackColor = System.Drawing.Color.Transparent
        Me.pbRPassCross.BackgroundImage = CType(resources.GetObject("pbRPassCross.BackgroundImage"), System.Drawing.Image)
        Me.pbRPassCross.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.pbRPassCross.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pbRPassCross.Location = New System.Drawing.Point(325, 219)
        Me.pbRPassCross.Name = "pbRPassCross"
        Me.pbRPassCross.Size = New System.Drawing.Size(65, 77)
        Me.pbRPassCross.TabIndex = 5
        Me.pbRPassCross.TabStop = False
        '
        'pbRPassFore
        '
        Me.pbRPassFore.BackColor = System.Drawing.Color.Transparent
        Me.pbRPassFore.BackgroundImage = CType(resources.GetObject("pbRPassFore.BackgroundImage"), System.Drawing.Image)
        Me.pbRPassFore.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.pbRPassFore.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pbRPassFore.Location = New System.Drawing.Point(254, 302)
        Me.pbRPassFore.Name = "pbRPassFore"
        Me.pbRPassFore.Size = New System.Drawing.Size(65, 77)
        Me.pbRPassFore.TabIndex = 6
        Me.pbRPassFore.TabStop = False
        '
        'pbBPassError
        '
        Me.pbBPassError.BackColor = System.Drawing.Color.Transparent
        Me.pbBPassError.BackgroundImage = CType(resources.GetObject("pbBPassError.BackgroundImage"), System.Drawing.Image)
        Me.pbBPassError.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.pbBPassError.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pbBPassError.Location = New System.Drawing.Point(112, 28)
        Me.pbBPassError.Name = "pbBPassError"
        Me.pbBPassError.Size = New System.Drawing.Size(65, 77)
        Me.pbBPassError.TabIndex = 7
        Me.pbBPassError.TabStop = False
        '
        'pbRPassError
        '
        Me.pbRPassError.BackColor = System.Drawing.Color.Transparent
        Me.pbRPassError.BackgroundImage = CType(resources.GetObject("pbRPassError.BackgroundImage"), System.Drawing.Image)
        Me.pbRPassError.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.pbRPassError.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pbRPassError.Location = New System.Drawing.Point(396, 302)
        Me.pbRPassError.Name = "pbRPassError"
        Me.pbRPassError.Size = New System.Drawing.Size(65, 77)
        Me.pbRPassError.TabIndex = 8
        Me.pbRPassError.TabStop = False
        '
        'PictureBox9
        '
        Me.PictureBox9.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox9.BackgroundImage = Global.SoccerPassCounter.My.Resources.Resources._1532_Flag_system_Blue
        Me.PictureBox9.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox9.Location = New System.Drawing.Point(183, 28)
        Me.PictureBox9.Name = "PictureBox9"
        Me.PictureBox9.Size = New System.Drawing.Size(65, 77)
        Me.PictureBox9.TabIndex = 9
        Me.PictureBox9.TabStop = False
        '
        'PictureBox10
        '
        Me.PictureBox10.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox10.BackgroundImage = Global.SoccerPassCounter.My.Resources.Resources._1532_Flag_system_red
        Me.PictureBox10.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox10.Location = New System.Drawing.Point(325, 302)
        Me.PictureBox10.Name = "PictureBox10"
        Me.PictureBox10.Size = New System.Drawing.Size(65, 77)
        Me.PictureBox10.TabIndex = 10
        Me.PictureBox10.TabStop = False
        '
        'nupBCross
        '
        Me.nupBCross.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nupBCross.Location = New System.Drawing.Point(81, 147)
        Me.nupBCross.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.nupBCross.Name = "nupBCross"
        Me.nupBCross.Size = New System.Drawing.Size(66, 31)
        Me.nupBCross.TabIndex = 11
        Me.nupBCross.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'nupBFore
        '
        Me.nupBFore.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nupBFore.Location = New System.Drawing.Point(81, 110)
        Me.nupBFore.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.nupBFore.Name = "nupBFore"
        Me.nupBFore.Size = New System.Drawing.Size(66, 31)
        Me.nupBFore.TabIndex = 12
        Me.nupBFore.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'nupBError
        '
        Me.nupBError.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nupBError.Location = New System.Drawing.Point(81, 184)
        Me.nupBError.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.nupBError.Name = "nupBError"
        Me.nupBError.Size = New System.Drawing.Size(66, 31)
        Me.nupBError.TabIndex = 13
        Me.nupBError.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(4, 112)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(60, 25)
        Me.Label1.TabIndex = 14
        Me.Label1.Text = "Fore"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(4, 149)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(73, 25)
        Me.Label2.TabIndex = 15
        Me.Label2.Text = "Cross"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(4, 186)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(64, 25)
        Me.Label3.TabIndex = 15
        Me.Label3.Text = "Error"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(424, 267)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(64, 25)
        Me.Label4.TabIndex = 20
        Me.Label4.Text = "Error"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.Location = New System.Drawing.Point(424, 230)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(73, 25)
        Me.Label5.TabIndex = 21
        Me.Label5.Text = "Cross"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Black
        Me.Label6.Location = New System.Drawing.Point(424, 193)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(60, 25)
        Me.Label6.TabIndex = 19
        Me.Label6.Text = "Fore"
        '
        'nupRError
        '
        Me.nupRError.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nupRError.Location = New System.Drawing.Point(501, 265)
        Me.nupRError.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.nupRError.Name = "nupRError"
        Me.nupRError.Size = New System.Drawing.Size(66, 31)
        Me.nupRError.TabIndex = 18
        Me.nupRError.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'nupRFore
        '
        Me.nupRFore.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nupRFore.Location = New System.Drawing.Point(501, 191)
        Me.nupRFore.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.nupRFore.Name = "nupRFore"
        Me.nupRFore.Size = New System.Drawing.Size(66, 31)
        Me.nupRFore.TabIndex = 17
        Me.nupRFore.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'nupRCross
        '
        Me.nupRCross.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nupRCross.Location = New System.Drawing.Point(501, 228)
        Me.nupRCross.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.nupRCross.Name = "nupRCross"
        Me.nupRCross.Size = New System.Drawing.Size(66, 31)
        Me.nupRCross.TabIndex = 16
        Me.nupRCross.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.ClientSize = New System.Drawing.Size(574, 403)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.nupRError)
        Me.Controls.Add(Me.nupRFore)
        Me.Controls.Add(Me.nupRCross)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.nupBError)
        Me.Controls.Add(Me.nupBFore)
        Me.Controls.Add(Me.nupBCross)
        Me.Controls.Add(Me.PictureBox10)
        Me.Controls.Add(Me.PictureBox9)
        Me.Controls.Add(Me.pbRPassError)
        Me.Controls.Add(Me.pbBPassError)
        Me.Controls.Add(Me.pbRPassFore)
        Me.Controls.Add(Me.pbRPassCross)
        Me.Controls.Add(Me.pbBPassCross)
        Me.Controls.Add(Me.pbBCancel)
        Me.Controls.Add(Me.pbRCancel)
        Me.Controls.Add(Me.pbBPassFore)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Form1"
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.Text = "2010 WorldCup Pass Counter"
        CType(Me.pbBPassFore, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbRCancel, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbBCancel, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbBPassCross, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbRPassCross, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbRPassFore, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbBPassError, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbRPassError, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nupBCross, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nupBFore, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nupBError, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nupRError, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nupRFore, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nupRCross, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents pbBPassFore As System.Windows.Forms.PictureBox
    Friend WithEvents pbRCancel As System.Windows.Forms.PictureBox
    Friend WithEvents pbBCancel As System.Windows.Forms.PictureBox
    Friend WithEvents pbBPassCross As System.Windows.Forms.PictureBox
    Friend WithEvents pbRPassCross As System.Windows.Forms.PictureBox
    Friend WithEvents pbRPassFore As System.Windows.Forms.PictureBox
    Friend WithEvents pbBPassError As System.Windows.Forms.PictureBox
    Friend WithEvents pbRPassError As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox9 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox10 As System.Windows.Forms.PictureBox
    Friend WithEvents nupBCross As System.Windows.Forms.NumericUpDown
    Friend WithEvents nupBFore As System.Windows.Forms.NumericUpDown
    Friend WithEvents nupBError As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents nupRError As System.Windows.Forms.NumericUpDown
    Friend WithEvents nupRFore As System.Windows.Forms.NumericUpDown
    Friend WithEvents nupRCross As System.Windows.Forms.NumericUpDown

End Class
