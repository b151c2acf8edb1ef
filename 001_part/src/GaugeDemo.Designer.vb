<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class GaugeDemo
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(GaugeDemo))
        Me.picLogo = New System.Windows.Forms.PictureBox
        Me.rabImage = New System.Windows.Forms.RadioButton
        Me.rabLabel = New System.Windows.Forms.RadioButton
        Me.rabStateGauge = New System.Windows.Forms.RadioButton
        Me.rabNumberGauge = New System.Windows.Forms.RadioButton
        Me.rabAnnularGauge = New System.Windows.Forms.RadioButton
        Me.rabLinearGauge = New System.Windows.Forms.RadioButton
        Me.rabGeneral = New System.Windows.Forms.RadioButton
        Me.btnHome = New System.Windows.Forms.Button
        Me.btnOrder = New System.Windows.Forms.Button
        Me.btnHelp = New System.Windows.Forms.Button
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.PictureBox2 = New System.Windows.Forms.PictureBox
        Me.palDemo = New System.Windows.Forms.Panel
        CType(Me.picLogo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'picLogo
        '
        Me.picLogo.BackgroundImage = CType(resources.GetObject("picLogo.BackgroundImage"), System.Drawing.Image)
        Me.picLogo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.picLogo.Location = New System.Drawing.Point(0, 0)
        Me.picLogo.Name = "picLogo"
        Me.picLogo.Size = New System.Drawing.Size(897, 102)
        Me.picLogo.TabIndex = 71
        Me.picLogo.TabStop = False
        '
        'rabImage
        '
        Me.rabImage.Appearance = System.Windows.Forms.Appearance.Button
        Me.rabImage.BackColor = System.Drawing.SystemColors.Control
        Me.rabImage.BackgroundImage = CType(resources.GetObject("rabImage.BackgroundImage"), System.Drawing.Image)
        Me.rabImage.Cursor = System.Windows.Forms.Cursors.Hand
        Me.rabImage.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rabImage.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rabImage.ForeColor = System.Drawing.Color.Black
        Me.rabImage.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.rabImage.Location = New System.Drawing.Point(8, 395)
        Me.rabImage.Name = "rabImage"
        Me.rabImage.Size = New System.Drawing.Size(125, 42)
        Me.rabImage.TabIndex = 33
        Me.rabImage.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.rabImage.UseVisualStyleBackColor = False
        '
        'rabLabel
        '
        Me.rabLabel.Appearance = System.Windows.Forms.Appearance.Button
        Me.rabLabel.BackColor = System.Drawing.SystemColors.Control
        Me.rabLabel.BackgroundImage = CType(resources.GetObject("rabLabel.BackgroundImage"), System.Drawing.Image)
        Me.rabLabel.Cursor = System.Windows.Forms.Cursors.Hand
        Me.rabLabel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rabLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rabLabel.ForeColor = System.Drawing.Color.Black
        Me.rabLabel.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.rabLabel.Location = New System.Drawing.Point(8, 348)
        Me.rabLabel.Name = "rabLabel"
        Me.rabLabel.Size = New System.Drawing.Size(125, 42)
        Me.rabLabel.TabIndex = 32
        Me.rabLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.rabLabel.UseVisualStyleBackColor = False
        '
        'rabStateGauge
        '
        Me.rabStateGauge.Appearance = System.Windows.Forms.Appearance.Button
        Me.rabStateGauge.BackColor = System.Drawing.SystemColors.Control
        Me.rabStateGauge.BackgroundImage = CType(resources.GetObject("rabStateGauge.BackgroundImage"), System.Drawing.Image)
        Me.rabStateGauge.Cursor = System.Windows.Forms.Cursors.Hand
        Me.rabStateGauge.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rabStateGauge.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rabStateGauge.ForeColor = System.Drawing.Color.Black
        Me.rabStateGauge.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.rabStateGauge.Location = New System.Drawing.Point(8, 301)
        Me.rabStateGauge.Name = "rabStateGauge"
        Me.rabStateGauge.Size = New System.Drawing.Size(125, 42)
        Me.rabStateGauge.TabIndex = 31
        Me.rabStateGauge.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.rabStateGauge.UseVisualStyleBackColor = False
        '
        'rabNumberGauge
        '
        Me.rabNumberGauge.Appearance = System.Windows.Forms.Appearance.Button
        Me.rabNumberGauge.BackColor = System.Drawing.SystemColors.Control
        Me.rabNumberGauge.BackgroundImage = CType(resources.GetObject("rabNumberGauge.BackgroundImage"), System.Drawing.Image)
        Me.rabNumberGauge.Cursor = System.Windows.Forms.Cursors.Hand
        Me.rabNumberGauge.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rabNumberGauge.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rabNumberGauge.ForeColor = System.Drawing.Color.Black
        Me.rabNumberGauge.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.rabNumberGauge.Location = New System.Drawing.Point(8, 254)
        Me.rabNumberGauge.Name = "rabNumberGauge"
        Me.rabNumberGauge.Size = New System.Drawing.Size(125, 42)
        Me.rabNumberGauge.TabIndex = 30
        Me.rabNumberGauge.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.rabNumberGauge.UseVisualStyleBackColor = False
        '
        'rabAnnularGauge
        '
        Me.rabAnnularGauge.Appearance = System.Windows.Forms.Appearance.Button
        Me.rabAnnularGauge.BackColor = System.Drawing.SystemColors.Control
        Me.rabAnnularGauge.BackgroundImage = CType(resources.GetObject("rabAnnularGauge.BackgroundImage"), System.Drawing.Image)
        Me.rabAnnularGauge.Cursor = System.Windows.Forms.Cursors.Hand
        Me.rabAnnularGauge.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rabAnnularGauge.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rabAnnularGauge.ForeColor = System.Drawing.Color.Black
        Me.rabAnnularGauge.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.rabAnnularGauge.Location = New System.Drawing.Point(8, 207)
        Me.rabAnnularGauge.Name = "rabAnnularGauge"
        Me.rabAnnularGauge.Size = New System.Drawing.Size(125, 42)
        Me.rabAnnularGauge.TabIndex = 29
        Me.rabAnnularGauge.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.rabAnnularGauge.UseVisualStyleBackColor = False
        '
        'rabLinearGauge
        '
        Me.rabLinearGauge.Appearance = System.Windows.Forms.Appearance.Button
        Me.rabLinearGauge.BackColor = System.Drawing.SystemColors.Control
        Me.rabLinearGauge.BackgroundImage = CType(resources.GetObject("rabLinearGauge.BackgroundImage"), System.Drawing.Image)
        Me.rabLinearGauge.Cursor = System.Windows.Forms.Cursors.Hand
        Me.rabLinearGauge.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rabLinearGauge.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rabLinearGauge.ForeColor = System.Drawing.Color.Black
        Me.rabLinearGauge.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.rabLinearGauge.Location = New System.Drawing.Point(8, 160)
        Me.rabLinearGauge.Name = "rabLinearGauge"
        Me.rabLinearGauge.Size = New System.Drawing.Size(125, 42)
        Me.rabLinearGauge.TabIndex = 28
        Me.rabLinearGauge.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.rabLinearGauge.UseVisualStyleBackColor = False
        '
        'rabGeneral
        '
        Me.rabGeneral.Appearance = System.Windows.Forms.Appearance.Button
        Me.rabGeneral.BackColor = System.Drawing.SystemColors.Control
        Me.rabGeneral.BackgroundImage = CType(resources.GetObject("rabGeneral.BackgroundImage"), System.Drawing.Image)
        Me.rabGeneral.Checked = True
        Me.rabGeneral.Cursor = System.Windows.Forms.Cursors.Hand
        Me.rabGeneral.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rabGeneral.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rabGeneral.ForeColor = System.Drawing.Color.Black
        Me.rabGeneral.Location = New System.Drawing.Point(8, 113)
        Me.rabGeneral.Name = "rabGeneral"
        Me.rabGeneral.Size = New System.Drawing.Size(125, 42)
        Me.rabGeneral.TabIndex = 27
        Me.rabGeneral.TabStop = True
        Me.rabGeneral.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.rabGeneral.UseVisualStyleBackColor = False
        '
        'btnHome
        '
        Me.btnHome.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnHome.Image = CType(resources.GetObject("btnHome.Image"), System.Drawing.Image)
        Me.btnHome.Location = New System.Drawing.Point(7, 443)
        Me.btnHome.Name = "btnHome"
        Me.btnHome.Size = New System.Drawing.Size(25, 25)
        Me.btnHome.TabIndex = 81
        Me.btnHome.UseVisualStyleBackColor = True
        '
        'btnOrder
        '
        Me.btnOrder.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnOrder.Image = CType(resources.GetObject("btnOrder.Image"), System.Drawing.Image)
        Me.btnOrder.Location = New System.Drawing.Point(34, 443)
        Me.btnOrder.Name = "btnOrder"
        Me.btnOrder.Size = New System.Drawing.Size(25, 25)
        Me.btnOrder.TabIndex = 80
        Me.btnOrder.UseVisualStyleBackColor = True
        '
        'btnHelp
        '
        Me.btnHelp.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnHelp.Image = CType(resources.GetObject("btnHelp.Image"), System.Drawing.Image)
        Me.btnHelp.Location = New System.Drawing.Point(60, 443)
        Me.btnHelp.Name = "btnHelp"
        Me.btnHelp.Size = New System.Drawing.Size(25, 25)
        Me.btnHelp.TabIndex = 79
        Me.btnHelp.UseVisualStyleBackColor = True
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(140, 113)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(10, 486)
        Me.PictureBox1.TabIndex = 82
        Me.PictureBox1.TabStop = False
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(0, 590)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(148, 126)
        Me.PictureBox2.TabIndex = 83
        Me.PictureBox2.TabStop = False
        '
        'palDemo
        '
        Me.palDemo.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.palDemo.Location = New System.Drawing.Point(147, 104)
        Me.palDemo.Name = "palDemo"
        Me.palDemo.Size = New System.Drawing.Size(750, 614)
        Me.palDemo.TabIndex = 78
        '
        'GaugeDemo
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(895, 716)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.btnHome)
        Me.Controls.Add(Me.btnOrder)
        Me.Controls.Add(Me.btnHelp)
        Me.Controls.Add(Me.picLogo)
        Me.Controls.Add(Me.rabImage)
        Me.Controls.Add(Me.rabLabel)
        Me.Controls.Add(Me.rabStateGauge)
        Me.Controls.Add(Me.rabNumberGauge)
        Me.Controls.Add(Me.rabAnnularGauge)
        Me.Controls.Add(Me.rabLinearGauge)
        Me.Controls.Add(Me.rabGeneral)
        Me.Controls.Add(Me.palDemo)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.MaximizeBox = False
        Me.Name = "GaugeDemo"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Valvivan Gauge .NET Demo"
        CType(Me.picLogo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents picLogo As System.Windows.Forms.PictureBox
    Friend WithEvents rabImage As System.Windows.Forms.RadioButton
    Friend WithEvents rabLabel As System.Windows.Forms.RadioButton
    Friend WithEvents rabStateGauge As System.Windows.Forms.RadioButton
    Friend WithEvents rabNumberGauge As System.Windows.Forms.RadioButton
    Friend WithEvents rabAnnularGauge As System.Windows.Forms.RadioButton
    Friend WithEvents rabLinearGauge As System.Windows.Forms.RadioButton
    Friend WithEvents rabGeneral As System.Windows.Forms.RadioButton
    Friend WithEvents btnHome As System.Windows.Forms.Button
    Friend WithEvents btnOrder As System.Windows.Forms.Button
    Friend WithEvents btnHelp As System.Windows.Forms.Button
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents palDemo As System.Windows.Forms.Panel
End Class
