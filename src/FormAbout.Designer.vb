<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormAbout
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing Then
                If Not (components Is Nothing) Then
                    components.Dispose()
                End If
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
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.PictureBoxBanniere = New System.Windows.Forms.PictureBox
        Me.PictureBoxPlomb = New System.Windows.Forms.PictureBox
        Me.PictureBoxMail = New System.Windows.Forms.PictureBox
        Me.PictureBoxDon = New System.Windows.Forms.PictureBox
        Me.LabelVersion = New System.Windows.Forms.Label
        CType(Me.PictureBoxBanniere, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxPlomb, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxMail, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxDon, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PictureBoxBanniere
        '
        Me.PictureBoxBanniere.Image = Global.WindowsApplication1.My.Resources.Resources.BanniereMHforAbout01
        Me.PictureBoxBanniere.Location = New System.Drawing.Point(12, 12)
        Me.PictureBoxBanniere.Name = "PictureBoxBanniere"
        Me.PictureBoxBanniere.Size = New System.Drawing.Size(300, 60)
        Me.PictureBoxBanniere.TabIndex = 0
        Me.PictureBoxBanniere.TabStop = False
        '
        'PictureBoxPlomb
        '
        Me.PictureBoxPlomb.Image = Global.WindowsApplication1.My.Resources.Resources.plomb01
        Me.PictureBoxPlomb.Location = New System.Drawing.Point(12, 84)
        Me.PictureBoxPlomb.Name = "PictureBoxPlomb"
        Me.PictureBoxPlomb.Size = New System.Drawing.Size(48, 48)
        Me.PictureBoxPlomb.TabIndex = 1
        Me.PictureBoxPlomb.TabStop = False
        '
        'PictureBoxMail
        '
        Me.PictureBoxMail.Image = Global.WindowsApplication1.My.Resources.Resources.mail03
        Me.PictureBoxMail.Location = New System.Drawing.Point(242, 92)
        Me.PictureBoxMail.Name = "PictureBoxMail"
        Me.PictureBoxMail.Size = New System.Drawing.Size(32, 32)
        Me.PictureBoxMail.TabIndex = 2
        Me.PictureBoxMail.TabStop = False
        '
        'PictureBoxDon
        '
        Me.PictureBoxDon.Image = Global.WindowsApplication1.My.Resources.Resources.Don01
        Me.PictureBoxDon.Location = New System.Drawing.Point(280, 92)
        Me.PictureBoxDon.Name = "PictureBoxDon"
        Me.PictureBoxDon.Size = New System.Drawing.Size(32, 32)
        Me.PictureBoxDon.TabIndex = 3
        Me.PictureBoxDon.TabStop = False
        '
        'LabelVersion
        '
        Me.LabelVersion.AutoSize = True
        Me.LabelVersion.Location = New System.Drawing.Point(70, 101)
        Me.LabelVersion.Name = "LabelVersion"
        Me.LabelVersion.Size = New System.Drawing.Size(0, 13)
        Me.LabelVersion.TabIndex = 4
        '
        'FormAbout
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(324, 144)
        Me.Controls.Add(Me.PictureBoxBanniere)
        Me.Controls.Add(Me.PictureBoxPlomb)
        Me.Controls.Add(Me.PictureBoxMail)
        Me.Controls.Add(Me.PictureBoxDon)
        Me.Controls.Add(Me.LabelVersion)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FormAbout"
        Me.Text = " A propos"
        CType(Me.PictureBoxBanniere, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxPlomb, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxMail, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxDon, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents PictureBoxBanniere As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxPlomb As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxMail As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxDon As System.Windows.Forms.PictureBox
    Friend WithEvents LabelVersion As System.Windows.Forms.Label

End Class
