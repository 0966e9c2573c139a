<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class AboutForm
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(AboutForm))
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.program_version = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.Panel4 = New System.Windows.Forms.Panel
        Me.compiled_with = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.label10 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.panel3 = New System.Windows.Forms.Panel
        Me.build_date = New System.Windows.Forms.Label
        Me.panel2 = New System.Windows.Forms.Panel
        Me.compiled_on = New System.Windows.Forms.Label
        Me.panel1 = New System.Windows.Forms.Panel
        Me.compiled_for = New System.Windows.Forms.Label
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.Panel5 = New System.Windows.Forms.Panel
        Me.os_installdate = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.Panel6 = New System.Windows.Forms.Panel
        Me.os_patform = New System.Windows.Forms.Label
        Me.Panel7 = New System.Windows.Forms.Panel
        Me.os_version = New System.Windows.Forms.Label
        Me.Panel8 = New System.Windows.Forms.Panel
        Me.os_name = New System.Windows.Forms.Label
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.Label15 = New System.Windows.Forms.Label
        Me.Panel12 = New System.Windows.Forms.Panel
        Me.nf_version = New System.Windows.Forms.Label
        Me.CloseBtn = New System.Windows.Forms.Button
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.panel3.SuspendLayout()
        Me.panel2.SuspendLayout()
        Me.panel1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.Panel6.SuspendLayout()
        Me.Panel7.SuspendLayout()
        Me.Panel8.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.Panel12.SuspendLayout()
        Me.SuspendLayout()
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = Global.NetMeter.My.Resources.Resources.icon
        Me.PictureBox1.Location = New System.Drawing.Point(14, 11)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(67, 64)
        Me.PictureBox1.TabIndex = 0
        Me.PictureBox1.TabStop = False
        '
        'program_version
        '
        Me.program_version.AutoSize = True
        Me.program_version.Font = New System.Drawing.Font("Arial", 8.25!)
        Me.program_version.Location = New System.Drawing.Point(93, 17)
        Me.program_version.Name = "program_version"
        Me.program_version.Size = New System.Drawing.Size(40, 14)
        Me.program_version.TabIndex = 1
        Me.program_version.Text = "8.0.0.1"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(93, 36)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(211, 14)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Copyright (C) 2009-2010 SYRIVEX Community"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(93, 55)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(64, 14)
        Me.Label3.TabIndex = 3
        Me.Label3.Text = "Homepage: "
        '
        'LinkLabel1
        '
        Me.LinkLabel1.ActiveLinkColor = System.Drawing.Color.Red
        Me.LinkLabel1.AutoSize = True
        Me.LinkLabel1.Location = New System.Drawing.Point(151, 55)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(114, 13)
        Me.LinkLabel1.TabIndex = 4
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "http://www.syrivex.example/"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.Panel4)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.label10)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.panel3)
        Me.GroupBox1.Controls.Add(Me.panel2)
        Me.GroupBox1.Controls.Add(Me.panel1)
        Me.GroupBox1.Location = New System.Drawing.Point(14, 90)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(290, 125)
        Me.GroupBox1.TabIndex = 5
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Build Information"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Black
        Me.Label6.Location = New System.Drawing.Point(9, 88)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(77, 14)
        Me.Label6.TabIndex = 18
        Me.Label6.Text = "Compiled with:"
        '
        'Panel4
        '
        Me.Panel4.Controls.Add(Me.compiled_with)
        Me.Panel4.Location = New System.Drawing.Point(95, 90)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(189, 29)
        Me.Panel4.TabIndex = 19
        '
        'compiled_with
        '
        Me.compiled_with.AutoSize = True
        Me.compiled_with.Dock = System.Windows.Forms.DockStyle.Right
        Me.compiled_with.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.compiled_with.ForeColor = System.Drawing.Color.Black
        Me.compiled_with.Location = New System.Drawing.Point(5, 0)
        Me.compiled_with.Name = "compiled_with"
        Me.compiled_with.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.compiled_with.Size = New System.Drawing.Size(184, 14)
        Me.compiled_with.TabIndex = 5
        Me.compiled_with.Text = "MS VS Version 10.0.30128.1 RC1Rel"
        Me.compiled_with.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(9, 66)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(57, 14)
        Me.Label4.TabIndex = 14
        Me.Label4.Text = "Build date:"
        '
        'label10
        '
        Me.label10.AutoSize = True
        Me.label10.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label10.ForeColor = System.Drawing.Color.Black
        Me.label10.Location = New System.Drawing.Point(9, 23)
        Me.label10.Name = "label10"
        Me.label10.Size = New System.Drawing.Size(70, 14)
        Me.label10.TabIndex = 12
        Me.label10.Text = "Compiled for:"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.Location = New System.Drawing.Point(9, 45)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(68, 14)
        Me.Label5.TabIndex = 13
        Me.Label5.Text = "Compiled on:"
        '
        'panel3
        '
        Me.panel3.Controls.Add(Me.build_date)
        Me.panel3.Location = New System.Drawing.Point(95, 68)
        Me.panel3.Name = "panel3"
        Me.panel3.Size = New System.Drawing.Size(189, 21)
        Me.panel3.TabIndex = 17
        '
        'build_date
        '
        Me.build_date.AutoSize = True
        Me.build_date.Dock = System.Windows.Forms.DockStyle.Right
        Me.build_date.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.build_date.ForeColor = System.Drawing.Color.Black
        Me.build_date.Location = New System.Drawing.Point(126, 0)
        Me.build_date.Name = "build_date"
        Me.build_date.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.build_date.Size = New System.Drawing.Size(63, 14)
        Me.build_date.TabIndex = 5
        Me.build_date.Text = "25-12-2010"
        Me.build_date.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'panel2
        '
        Me.panel2.Controls.Add(Me.compiled_on)
        Me.panel2.Location = New System.Drawing.Point(95, 46)
        Me.panel2.Name = "panel2"
        Me.panel2.Size = New System.Drawing.Size(189, 21)
        Me.panel2.TabIndex = 16
        '
        'compiled_on
        '
        Me.compiled_on.AutoSize = True
        Me.compiled_on.Dock = System.Windows.Forms.DockStyle.Right
        Me.compiled_on.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.compiled_on.ForeColor = System.Drawing.Color.Black
        Me.compiled_on.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.compiled_on.Location = New System.Drawing.Point(64, 0)
        Me.compiled_on.Name = "compiled_on"
        Me.compiled_on.Size = New System.Drawing.Size(125, 14)
        Me.compiled_on.TabIndex = 4
        Me.compiled_on.Text = "x64_windows7_ultimate"
        Me.compiled_on.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'panel1
        '
        Me.panel1.Controls.Add(Me.compiled_for)
        Me.panel1.Location = New System.Drawing.Point(95, 24)
        Me.panel1.Name = "panel1"
        Me.panel1.Size = New System.Drawing.Size(189, 21)
        Me.panel1.TabIndex = 15
        '
        'compiled_for
        '
        Me.compiled_for.AutoSize = True
        Me.compiled_for.Dock = System.Windows.Forms.DockStyle.Right
        Me.compiled_for.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.compiled_for.ForeColor = System.Drawing.Color.Black
        Me.compiled_for.Location = New System.Drawing.Point(92, 0)
        Me.compiled_for.Name = "compiled_for"
        Me.compiled_for.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.compiled_for.Size = New System.Drawing.Size(97, 14)
        Me.compiled_for.TabIndex = 3
        Me.compiled_for.Text = "i386_pc_windows"
        Me.compiled_for.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Label7)
        Me.GroupBox2.Controls.Add(Me.Panel5)
        Me.GroupBox2.Controls.Add(Me.Label9)
        Me.GroupBox2.Controls.Add(Me.Label11)
        Me.GroupBox2.Controls.Add(Me.Label12)
        Me.GroupBox2.Controls.Add(Me.Panel6)
        Me.GroupBox2.Controls.Add(Me.Panel7)
        Me.GroupBox2.Controls.Add(Me.Panel8)
        Me.GroupBox2.Location = New System.Drawing.Point(13, 225)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(290, 125)
        Me.GroupBox2.TabIndex = 6
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Operating System"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Black
        Me.Label7.Location = New System.Drawing.Point(9, 88)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(61, 14)
        Me.Label7.TabIndex = 18
        Me.Label7.Text = "Install date:"
        '
        'Panel5
        '
        Me.Panel5.Controls.Add(Me.os_installdate)
        Me.Panel5.Location = New System.Drawing.Point(95, 90)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(189, 29)
        Me.Panel5.TabIndex = 19
        '
        'os_installdate
        '
        Me.os_installdate.AutoSize = True
        Me.os_installdate.Dock = System.Windows.Forms.DockStyle.Right
        Me.os_installdate.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.os_installdate.ForeColor = System.Drawing.Color.Black
        Me.os_installdate.Location = New System.Drawing.Point(116, 0)
        Me.os_installdate.Name = "os_installdate"
        Me.os_installdate.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.os_installdate.Size = New System.Drawing.Size(73, 14)
        Me.os_installdate.TabIndex = 5
        Me.os_installdate.Text = "os_installdate"
        Me.os_installdate.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.Black
        Me.Label9.Location = New System.Drawing.Point(9, 66)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(49, 14)
        Me.Label9.TabIndex = 14
        Me.Label9.Text = "Platform:"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.Black
        Me.Label11.Location = New System.Drawing.Point(9, 23)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(37, 14)
        Me.Label11.TabIndex = 12
        Me.Label11.Text = "Name:"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.Black
        Me.Label12.Location = New System.Drawing.Point(9, 45)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(47, 14)
        Me.Label12.TabIndex = 13
        Me.Label12.Text = "Version:"
        '
        'Panel6
        '
        Me.Panel6.Controls.Add(Me.os_patform)
        Me.Panel6.Location = New System.Drawing.Point(95, 68)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(189, 21)
        Me.Panel6.TabIndex = 17
        '
        'os_patform
        '
        Me.os_patform.AutoSize = True
        Me.os_patform.Dock = System.Windows.Forms.DockStyle.Right
        Me.os_patform.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.os_patform.ForeColor = System.Drawing.Color.Black
        Me.os_patform.Location = New System.Drawing.Point(127, 0)
        Me.os_patform.Name = "os_patform"
        Me.os_patform.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.os_patform.Size = New System.Drawing.Size(62, 14)
        Me.os_patform.TabIndex = 5
        Me.os_patform.Text = "os_patform"
        Me.os_patform.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel7
        '
        Me.Panel7.Controls.Add(Me.os_version)
        Me.Panel7.Location = New System.Drawing.Point(95, 46)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(189, 21)
        Me.Panel7.TabIndex = 16
        '
        'os_version
        '
        Me.os_version.AutoSize = True
        Me.os_version.Dock = System.Windows.Forms.DockStyle.Right
        Me.os_version.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.os_version.ForeColor = System.Drawing.Color.Black
        Me.os_version.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.os_version.Location = New System.Drawing.Point(128, 0)
        Me.os_version.Name = "os_version"
        Me.os_version.Size = New System.Drawing.Size(61, 14)
        Me.os_version.TabIndex = 4
        Me.os_version.Text = "os_version"
        Me.os_version.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel8
        '
        Me.Panel8.Controls.Add(Me.os_name)
        Me.Panel8.Location = New System.Drawing.Point(95, 24)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(189, 21)
        Me.Panel8.TabIndex = 15
        '
        'os_name
        '
        Me.os_name.AutoSize = True
        Me.os_name.Dock = System.Windows.Forms.DockStyle.Right
        Me.os_name.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.os_name.ForeColor = System.Drawing.Color.Black
        Me.os_name.Location = New System.Drawing.Point(138, 0)
        Me.os_name.Name = "os_name"
        Me.os_name.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.os_name.Size = New System.Drawing.Size(51, 14)
        Me.os_name.TabIndex = 3
        Me.os_name.Text = "os_name"
        Me.os_name.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.Label15)
        Me.GroupBox3.Controls.Add(Me.Panel12)
        Me.GroupBox3.Location = New System.Drawing.Point(13, 361)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(290, 52)
        Me.GroupBox3.TabIndex = 7
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = ".NET Framework Information"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.Black
        Me.Label15.Location = New System.Drawing.Point(9, 23)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(47, 14)
        Me.Label15.TabIndex = 12
        Me.Label15.Text = "Version:"
        '
        'Panel12
        '
        Me.Panel12.Controls.Add(Me.nf_version)
        Me.Panel12.Location = New System.Drawing.Point(95, 24)
        Me.Panel12.Name = "Panel12"
        Me.Panel12.Size = New System.Drawing.Size(189, 21)
        Me.Panel12.TabIndex = 15
        '
        'nf_version
        '
        Me.nf_version.AutoSize = True
        Me.nf_version.Dock = System.Windows.Forms.DockStyle.Right
        Me.nf_version.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nf_version.ForeColor = System.Drawing.Color.Black
        Me.nf_version.Location = New System.Drawing.Point(130, 0)
        Me.nf_version.Name = "nf_version"
        Me.nf_version.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.nf_version.Size = New System.Drawing.Size(59, 14)
        Me.nf_version.TabIndex = 3
        Me.nf_version.Text = "nf_version"
        Me.nf_version.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'CloseBtn
        '
        Me.CloseBtn.Location = New System.Drawing.Point(228, 419)
        Me.CloseBtn.Name = "CloseBtn"
        Me.CloseBtn.Size = New System.Drawing.Size(75, 23)
        Me.CloseBtn.TabIndex = 8
        Me.CloseBtn.Text = "Close"
        Me.CloseBtn.UseVisualStyleBackColor = True
        '
        'AboutForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(315, 446)
        Me.Controls.Add(Me.CloseBtn)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.LinkLabel1)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.program_version)
        Me.Controls.Add(Me.PictureBox1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "AboutForm"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "About NetMeter"
        Me.TopMost = True
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        Me.panel3.ResumeLayout(False)
        Me.panel3.PerformLayout()
        Me.panel2.ResumeLayout(False)
        Me.panel2.PerformLayout()
        Me.panel1.ResumeLayout(False)
        Me.panel1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.Panel5.ResumeLayout(False)
        Me.Panel5.PerformLayout()
        Me.Panel6.ResumeLayout(False)
        Me.Panel6.PerformLayout()
        Me.Panel7.ResumeLayout(False)
        Me.Panel7.PerformLayout()
        Me.Panel8.ResumeLayout(False)
        Me.Panel8.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.Panel12.ResumeLayout(False)
        Me.Panel12.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents program_version As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents LinkLabel1 As System.Windows.Forms.LinkLabel
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Private WithEvents Label4 As System.Windows.Forms.Label
    Private WithEvents label10 As System.Windows.Forms.Label
    Private WithEvents Label5 As System.Windows.Forms.Label
    Private WithEvents panel3 As System.Windows.Forms.Panel
    Private WithEvents build_date As System.Windows.Forms.Label
    Private WithEvents panel2 As System.Windows.Forms.Panel
    Private WithEvents compiled_on As System.Windows.Forms.Label
    Private WithEvents panel1 As System.Windows.Forms.Panel
    Private WithEvents compiled_for As System.Windows.Forms.Label
    Private WithEvents Label6 As System.Windows.Forms.Label
    Private WithEvents Panel4 As System.Windows.Forms.Panel
    Private WithEvents compiled_with As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Private WithEvents Label7 As System.Windows.Forms.Label
    Private WithEvents Panel5 As System.Windows.Forms.Panel
    Private WithEvents os_installdate As System.Windows.Forms.Label
    Private WithEvents Label9 As System.Windows.Forms.Label
    Private WithEvents Label11 As System.Windows.Forms.Label
    Private WithEvents Label12 As System.Windows.Forms.Label
    Private WithEvents Panel6 As System.Windows.Forms.Panel
    Private WithEvents os_patform As System.Windows.Forms.Label
    Private WithEvents Panel7 As System.Windows.Forms.Panel
    Private WithEvents os_version As System.Windows.Forms.Label
    Private WithEvents Panel8 As System.Windows.Forms.Panel
    Private WithEvents os_name As System.Windows.Forms.Label
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Private WithEvents Label15 As System.Windows.Forms.Label
    Private WithEvents Panel12 As System.Windows.Forms.Panel
    Private WithEvents nf_version As System.Windows.Forms.Label
    Friend WithEvents CloseBtn As System.Windows.Forms.Button
End Class
