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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.Rec = New System.Windows.Forms.Button()
        Me.FileDir = New System.Windows.Forms.TextBox()
        Me.StpR = New System.Windows.Forms.Button()
        Me.Ply = New System.Windows.Forms.Button()
        Me.StpV = New System.Windows.Forms.Button()
        Me.FileNum = New System.Windows.Forms.TextBox()
        Me.FileLocation = New System.Windows.Forms.Button()
        Me.RecScreen = New System.Windows.Forms.Timer(Me.components)
        Me.PlayVideo = New System.Windows.Forms.Timer(Me.components)
        Me.FolderBrowserDialog1 = New System.Windows.Forms.FolderBrowserDialog()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.FolderBrowserDialog2 = New System.Windows.Forms.FolderBrowserDialog()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.SuspendLayout()
        '
        'Rec
        '
        Me.Rec.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Rec.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Rec.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Rec.FlatAppearance.CheckedBackColor = System.Drawing.Color.Silver
        Me.Rec.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.Rec.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.Rec.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Rec.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Rec.ForeColor = System.Drawing.Color.Black
        Me.Rec.Location = New System.Drawing.Point(116, 7)
        Me.Rec.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Rec.Name = "Rec"
        Me.Rec.Size = New System.Drawing.Size(100, 37)
        Me.Rec.TabIndex = 0
        Me.Rec.Text = "Record"
        Me.Rec.UseVisualStyleBackColor = False
        '
        'FileDir
        '
        Me.FileDir.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.FileDir.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.FileDir.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FileDir.ForeColor = System.Drawing.Color.Black
        Me.FileDir.Location = New System.Drawing.Point(12, 129)
        Me.FileDir.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.FileDir.Name = "FileDir"
        Me.FileDir.Size = New System.Drawing.Size(274, 27)
        Me.FileDir.TabIndex = 1
        Me.FileDir.Text = "Select Folder to Save"
        Me.FileDir.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'StpR
        '
        Me.StpR.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.StpR.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.StpR.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.StpR.FlatAppearance.CheckedBackColor = System.Drawing.Color.Silver
        Me.StpR.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.StpR.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.StpR.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.StpR.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StpR.ForeColor = System.Drawing.Color.Black
        Me.StpR.Location = New System.Drawing.Point(224, 7)
        Me.StpR.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.StpR.Name = "StpR"
        Me.StpR.Size = New System.Drawing.Size(105, 37)
        Me.StpR.TabIndex = 3
        Me.StpR.Text = "Stop Rec"
        Me.StpR.UseVisualStyleBackColor = False
        '
        'Ply
        '
        Me.Ply.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Ply.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Ply.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Ply.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Ply.FlatAppearance.CheckedBackColor = System.Drawing.Color.Silver
        Me.Ply.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.Ply.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.Ply.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Ply.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ply.ForeColor = System.Drawing.Color.Black
        Me.Ply.Location = New System.Drawing.Point(29, 36)
        Me.Ply.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Ply.Name = "Ply"
        Me.Ply.Size = New System.Drawing.Size(127, 37)
        Me.Ply.TabIndex = 4
        Me.Ply.Text = "Play Video"
        Me.Ply.UseVisualStyleBackColor = False
        '
        'StpV
        '
        Me.StpV.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.StpV.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.StpV.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.StpV.FlatAppearance.CheckedBackColor = System.Drawing.Color.Silver
        Me.StpV.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.StpV.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.StpV.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.StpV.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StpV.ForeColor = System.Drawing.Color.Black
        Me.StpV.Location = New System.Drawing.Point(164, 36)
        Me.StpV.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.StpV.Name = "StpV"
        Me.StpV.Size = New System.Drawing.Size(127, 37)
        Me.StpV.TabIndex = 5
        Me.StpV.Text = "Stop Video"
        Me.StpV.UseVisualStyleBackColor = False
        '
        'FileNum
        '
        Me.FileNum.BackColor = System.Drawing.Color.LightSteelBlue
        Me.FileNum.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.FileNum.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FileNum.ForeColor = System.Drawing.Color.Black
        Me.FileNum.Location = New System.Drawing.Point(152, 94)
        Me.FileNum.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.FileNum.Name = "FileNum"
        Me.FileNum.Size = New System.Drawing.Size(177, 24)
        Me.FileNum.TabIndex = 6
        Me.FileNum.Text = "0"
        Me.FileNum.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'FileLocation
        '
        Me.FileLocation.BackColor = System.Drawing.Color.LightSlateGray
        Me.FileLocation.Cursor = System.Windows.Forms.Cursors.Hand
        Me.FileLocation.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.FileLocation.FlatAppearance.CheckedBackColor = System.Drawing.Color.Silver
        Me.FileLocation.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.FileLocation.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.FileLocation.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.FileLocation.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FileLocation.ForeColor = System.Drawing.Color.Black
        Me.FileLocation.Location = New System.Drawing.Point(295, 129)
        Me.FileLocation.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.FileLocation.Name = "FileLocation"
        Me.FileLocation.Size = New System.Drawing.Size(35, 28)
        Me.FileLocation.TabIndex = 8
        Me.FileLocation.Text = "......"
        Me.FileLocation.UseVisualStyleBackColor = False
        '
        'RecScreen
        '
        '
        'PlayVideo
        '
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.Gainsboro
        Me.Button1.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Button1.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button1.FlatAppearance.CheckedBackColor = System.Drawing.Color.Silver
        Me.Button1.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.Button1.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.ForeColor = System.Drawing.Color.Black
        Me.Button1.Location = New System.Drawing.Point(8, 7)
        Me.Button1.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(100, 37)
        Me.Button1.TabIndex = 18
        Me.Button1.Text = "Quick Snap"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'ComboBox1
        '
        Me.ComboBox1.BackColor = System.Drawing.Color.LightSteelBlue
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Items.AddRange(New Object() {"30 Frames Per Second", "15 Frames Per Second", "1 Frame Per Second", "30 Frames Per Minute", "15 Frames Per Minute", "1 Frame Per Mintue"})
        Me.ComboBox1.Location = New System.Drawing.Point(152, 60)
        Me.ComboBox1.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(176, 24)
        Me.ComboBox1.TabIndex = 19
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(8, 64)
        Me.Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(137, 17)
        Me.Label1.TabIndex = 20
        Me.Label1.Text = "Current Frame Rate:"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(8, 92)
        Me.Label2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(121, 17)
        Me.Label2.TabIndex = 21
        Me.Label2.Text = "Captured Frames:"
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Location = New System.Drawing.Point(4, 13)
        Me.TabControl1.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(389, 193)
        Me.TabControl1.TabIndex = 22
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.FileDir)
        Me.TabPage1.Controls.Add(Me.Label2)
        Me.TabPage1.Controls.Add(Me.Rec)
        Me.TabPage1.Controls.Add(Me.Label1)
        Me.TabPage1.Controls.Add(Me.StpR)
        Me.TabPage1.Controls.Add(Me.ComboBox1)
        Me.TabPage1.Controls.Add(Me.FileNum)
        Me.TabPage1.Controls.Add(Me.Button1)
        Me.TabPage1.Controls.Add(Me.FileLocation)
        Me.TabPage1.Location = New System.Drawing.Point(4, 25)
        Me.TabPage1.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TabPage1.Size = New System.Drawing.Size(381, 164)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Record"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.TextBox1)
        Me.TabPage2.Controls.Add(Me.Button2)
        Me.TabPage2.Controls.Add(Me.StpV)
        Me.TabPage2.Controls.Add(Me.Ply)
        Me.TabPage2.Location = New System.Drawing.Point(4, 25)
        Me.TabPage2.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TabPage2.Size = New System.Drawing.Size(381, 164)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Play Back"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'TextBox1
        '
        Me.TextBox1.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.TextBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1.ForeColor = System.Drawing.Color.Black
        Me.TextBox1.Location = New System.Drawing.Point(4, 80)
        Me.TextBox1.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(286, 27)
        Me.TextBox1.TabIndex = 9
        Me.TextBox1.Text = "Select Folder of Images"
        Me.TextBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.LightSlateGray
        Me.Button2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button2.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button2.FlatAppearance.CheckedBackColor = System.Drawing.Color.Silver
        Me.Button2.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.Button2.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button2.ForeColor = System.Drawing.Color.Black
        Me.Button2.Location = New System.Drawing.Point(299, 80)
        Me.Button2.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(35, 28)
        Me.Button2.TabIndex = 10
        Me.Button2.Text = "......"
        Me.Button2.UseVisualStyleBackColor = False
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.LightSteelBlue
        Me.ClientSize = New System.Drawing.Size(396, 212)
        Me.Controls.Add(Me.TabControl1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.MaximizeBox = False
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "WELBERIA - Screen Recorder"
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Rec As System.Windows.Forms.Button
    Friend WithEvents FileDir As System.Windows.Forms.TextBox
    Friend WithEvents StpR As System.Windows.Forms.Button
    Friend WithEvents Ply As System.Windows.Forms.Button
    Friend WithEvents StpV As System.Windows.Forms.Button
    Friend WithEvents FileNum As System.Windows.Forms.TextBox
    Friend WithEvents FileLocation As System.Windows.Forms.Button
    Friend WithEvents RecScreen As System.Windows.Forms.Timer
    Friend WithEvents PlayVideo As System.Windows.Forms.Timer
    Friend WithEvents FolderBrowserDialog1 As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents FolderBrowserDialog2 As System.Windows.Forms.FolderBrowserDialog

End Class
