<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormCalcul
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
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormCalcul))
        Me.LabelVitesse = New System.Windows.Forms.Label
        Me.LabelPuissance = New System.Windows.Forms.Label
        Me.TextBoxVitesse = New System.Windows.Forms.TextBox
        Me.TextBoxPuissance = New System.Windows.Forms.TextBox
        Me.RadioButtonV = New System.Windows.Forms.RadioButton
        Me.RadioButtonP = New System.Windows.Forms.RadioButton
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.TextBoxMasse = New System.Windows.Forms.TextBox
        Me.RadioButtonM = New System.Windows.Forms.RadioButton
        Me.LabelMasse = New System.Windows.Forms.Label
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'LabelVitesse
        '
        Me.LabelVitesse.AutoSize = True
        Me.LabelVitesse.Location = New System.Drawing.Point(11, 21)
        Me.LabelVitesse.Name = "LabelVitesse"
        Me.LabelVitesse.Size = New System.Drawing.Size(68, 13)
        Me.LabelVitesse.TabIndex = 1
        Me.LabelVitesse.Text = "Vitesse (m/s)"
        Me.ToolTip1.SetToolTip(Me.LabelVitesse, "Metre par seconde")
        '
        'LabelPuissance
        '
        Me.LabelPuissance.AutoSize = True
        Me.LabelPuissance.Location = New System.Drawing.Point(192, 21)
        Me.LabelPuissance.Name = "LabelPuissance"
        Me.LabelPuissance.Size = New System.Drawing.Size(70, 13)
        Me.LabelPuissance.TabIndex = 2
        Me.LabelPuissance.Text = "Puissance (J)"
        Me.ToolTip1.SetToolTip(Me.LabelPuissance, "Puissance en Joule")
        '
        'TextBoxVitesse
        '
        Me.TextBoxVitesse.Location = New System.Drawing.Point(14, 42)
        Me.TextBoxVitesse.MaxLength = 4
        Me.TextBoxVitesse.Name = "TextBoxVitesse"
        Me.TextBoxVitesse.Size = New System.Drawing.Size(57, 20)
        Me.TextBoxVitesse.TabIndex = 4
        Me.TextBoxVitesse.Text = "0000"
        Me.TextBoxVitesse.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBoxPuissance
        '
        Me.TextBoxPuissance.Location = New System.Drawing.Point(195, 42)
        Me.TextBoxPuissance.MaxLength = 5
        Me.TextBoxPuissance.Name = "TextBoxPuissance"
        Me.TextBoxPuissance.Size = New System.Drawing.Size(65, 20)
        Me.TextBoxPuissance.TabIndex = 6
        Me.TextBoxPuissance.Text = "00000"
        Me.TextBoxPuissance.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'RadioButtonV
        '
        Me.RadioButtonV.AutoSize = True
        Me.RadioButtonV.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButtonV.Location = New System.Drawing.Point(25, 66)
        Me.RadioButtonV.Name = "RadioButtonV"
        Me.RadioButtonV.Size = New System.Drawing.Size(14, 13)
        Me.RadioButtonV.TabIndex = 12
        Me.ToolTip1.SetToolTip(Me.RadioButtonV, "Calculer la vitesse en Metre par seconde")
        Me.RadioButtonV.UseVisualStyleBackColor = True
        '
        'RadioButtonP
        '
        Me.RadioButtonP.AutoSize = True
        Me.RadioButtonP.Checked = True
        Me.RadioButtonP.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButtonP.Location = New System.Drawing.Point(208, 66)
        Me.RadioButtonP.Name = "RadioButtonP"
        Me.RadioButtonP.Size = New System.Drawing.Size(40, 28)
        Me.RadioButtonP.TabIndex = 14
        Me.RadioButtonP.TabStop = True
        Me.RadioButtonP.Text = "="
        Me.ToolTip1.SetToolTip(Me.RadioButtonP, "Calculer la Puissance en Joule")
        Me.RadioButtonP.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.TextBoxMasse)
        Me.GroupBox1.Controls.Add(Me.RadioButtonM)
        Me.GroupBox1.Controls.Add(Me.RadioButtonP)
        Me.GroupBox1.Controls.Add(Me.LabelMasse)
        Me.GroupBox1.Controls.Add(Me.LabelVitesse)
        Me.GroupBox1.Controls.Add(Me.LabelPuissance)
        Me.GroupBox1.Controls.Add(Me.RadioButtonV)
        Me.GroupBox1.Controls.Add(Me.TextBoxVitesse)
        Me.GroupBox1.Controls.Add(Me.TextBoxPuissance)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 7)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(275, 103)
        Me.GroupBox1.TabIndex = 16
        Me.GroupBox1.TabStop = False
        '
        'TextBoxMasse
        '
        Me.TextBoxMasse.Location = New System.Drawing.Point(107, 42)
        Me.TextBoxMasse.MaxLength = 6
        Me.TextBoxMasse.Name = "TextBoxMasse"
        Me.TextBoxMasse.Size = New System.Drawing.Size(51, 20)
        Me.TextBoxMasse.TabIndex = 15
        Me.TextBoxMasse.Text = "000.00"
        Me.TextBoxMasse.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'RadioButtonM
        '
        Me.RadioButtonM.AutoSize = True
        Me.RadioButtonM.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButtonM.Location = New System.Drawing.Point(113, 66)
        Me.RadioButtonM.Name = "RadioButtonM"
        Me.RadioButtonM.Size = New System.Drawing.Size(14, 13)
        Me.RadioButtonM.TabIndex = 16
        Me.ToolTip1.SetToolTip(Me.RadioButtonM, "Calculer la Masse en gramme")
        Me.RadioButtonM.UseVisualStyleBackColor = True
        '
        'LabelMasse
        '
        Me.LabelMasse.AutoSize = True
        Me.LabelMasse.Location = New System.Drawing.Point(91, 21)
        Me.LabelMasse.Name = "LabelMasse"
        Me.LabelMasse.Size = New System.Drawing.Size(87, 13)
        Me.LabelMasse.TabIndex = 14
        Me.LabelMasse.Text = "Masse plomb (gr)"
        Me.ToolTip1.SetToolTip(Me.LabelMasse, "Masse en gramme")
        '
        'FormCalcul
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(298, 123)
        Me.Controls.Add(Me.GroupBox1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.HelpButton = True
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FormCalcul"
        Me.Text = " Calculs Projectile"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents LabelVitesse As System.Windows.Forms.Label
    Friend WithEvents LabelPuissance As System.Windows.Forms.Label
    Friend WithEvents TextBoxVitesse As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxPuissance As System.Windows.Forms.TextBox
    Friend WithEvents RadioButtonV As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonP As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents TextBoxMasse As System.Windows.Forms.TextBox
    Friend WithEvents RadioButtonM As System.Windows.Forms.RadioButton
    Friend WithEvents LabelMasse As System.Windows.Forms.Label

End Class
