<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class VideoScreen
    Inherits System.Windows.Forms.Form

    'Form remplace la méthode Dispose pour nettoyer la liste des composants.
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

    'Requise par le Concepteur Windows Form
    Private components As System.ComponentModel.IContainer

    'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    'Elle peut être modifiée à l'aide du Concepteur Windows Form.  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(VideoScreen))
        Me.VideoScreenRec = New System.Windows.Forms.PictureBox()
        CType(Me.VideoScreenRec, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'VideoScreenRec
        '
        Me.VideoScreenRec.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.VideoScreenRec.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VideoScreenRec.Location = New System.Drawing.Point(0, 0)
        Me.VideoScreenRec.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.VideoScreenRec.Name = "VideoScreenRec"
        Me.VideoScreenRec.Size = New System.Drawing.Size(817, 494)
        Me.VideoScreenRec.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.VideoScreenRec.TabIndex = 0
        Me.VideoScreenRec.TabStop = False
        '
        'VideoScreen
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(817, 494)
        Me.Controls.Add(Me.VideoScreenRec)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Name = "VideoScreen"
        Me.Text = "VideoScreen"
        CType(Me.VideoScreenRec, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents VideoScreenRec As System.Windows.Forms.PictureBox
End Class
