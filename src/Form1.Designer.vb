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
        Me.NumericUpDown1 = New System.Windows.Forms.NumericUpDown()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.cbfanProp = New System.Windows.Forms.CheckBox()
        Me.cbFanPlen = New System.Windows.Forms.CheckBox()
        Me.cbFanBc = New System.Windows.Forms.CheckBox()
        Me.cbfanFc = New System.Windows.Forms.CheckBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.cbheatele = New System.Windows.Forms.CheckBox()
        Me.cbheatind = New System.Windows.Forms.CheckBox()
        Me.cbheatdir = New System.Windows.Forms.CheckBox()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.cbfdf = New System.Windows.Forms.CheckBox()
        Me.cbfbv = New System.Windows.Forms.CheckBox()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.cbimec = New System.Windows.Forms.RadioButton()
        Me.cbimh = New System.Windows.Forms.RadioButton()
        Me.cbimlp = New System.Windows.Forms.RadioButton()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.cbmx2 = New System.Windows.Forms.RadioButton()
        Me.cbmxet = New System.Windows.Forms.RadioButton()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.cbcccw = New System.Windows.Forms.RadioButton()
        Me.cbcchw = New System.Windows.Forms.RadioButton()
        Me.cbccdx = New System.Windows.Forms.RadioButton()
        Me.cbCoil = New System.Windows.Forms.CheckBox()
        Me.cbFF = New System.Windows.Forms.CheckBox()
        Me.cbHR = New System.Windows.Forms.CheckBox()
        Me.BtnCalc = New System.Windows.Forms.Button()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        CType(Me.NumericUpDown1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.SuspendLayout()
        '
        'NumericUpDown1
        '
        Me.NumericUpDown1.Location = New System.Drawing.Point(12, 31)
        Me.NumericUpDown1.Maximum = New Decimal(New Integer() {140000, 0, 0, 0})
        Me.NumericUpDown1.Name = "NumericUpDown1"
        Me.NumericUpDown1.Size = New System.Drawing.Size(120, 20)
        Me.NumericUpDown1.TabIndex = 1
        '
        'ComboBox1
        '
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Location = New System.Drawing.Point(138, 31)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox1.TabIndex = 2
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.cbfanProp)
        Me.GroupBox1.Controls.Add(Me.cbFanPlen)
        Me.GroupBox1.Controls.Add(Me.cbFanBc)
        Me.GroupBox1.Controls.Add(Me.cbfanFc)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 72)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(80, 79)
        Me.GroupBox1.TabIndex = 3
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Fan"
        '
        'cbfanProp
        '
        Me.cbfanProp.AutoSize = True
        Me.cbfanProp.Location = New System.Drawing.Point(0, 62)
        Me.cbfanProp.Name = "cbfanProp"
        Me.cbfanProp.Size = New System.Drawing.Size(48, 17)
        Me.cbfanProp.TabIndex = 13
        Me.cbfanProp.Text = "Prop"
        Me.cbfanProp.UseVisualStyleBackColor = True
        '
        'cbFanPlen
        '
        Me.cbFanPlen.AutoSize = True
        Me.cbFanPlen.Location = New System.Drawing.Point(0, 46)
        Me.cbFanPlen.Name = "cbFanPlen"
        Me.cbFanPlen.Size = New System.Drawing.Size(61, 17)
        Me.cbFanPlen.TabIndex = 12
        Me.cbFanPlen.Text = "Plenum"
        Me.cbFanPlen.UseVisualStyleBackColor = True
        '
        'cbFanBc
        '
        Me.cbFanBc.AutoSize = True
        Me.cbFanBc.Location = New System.Drawing.Point(0, 30)
        Me.cbFanBc.Name = "cbFanBc"
        Me.cbFanBc.Size = New System.Drawing.Size(59, 17)
        Me.cbFanBc.TabIndex = 11
        Me.cbFanBc.Text = "BCDW"
        Me.cbFanBc.UseVisualStyleBackColor = True
        '
        'cbfanFc
        '
        Me.cbfanFc.AutoSize = True
        Me.cbfanFc.Location = New System.Drawing.Point(0, 14)
        Me.cbfanFc.Name = "cbfanFc"
        Me.cbfanFc.Size = New System.Drawing.Size(69, 17)
        Me.cbfanFc.TabIndex = 10
        Me.cbfanFc.Text = "FCDWDI"
        Me.cbfanFc.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(11, 16)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(38, 13)
        Me.Label1.TabIndex = 4
        Me.Label1.Text = "Airflow"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.cbheatele)
        Me.GroupBox2.Controls.Add(Me.cbheatind)
        Me.GroupBox2.Controls.Add(Me.cbheatdir)
        Me.GroupBox2.Location = New System.Drawing.Point(13, 152)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(79, 68)
        Me.GroupBox2.TabIndex = 5
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Heat"
        '
        'cbheatele
        '
        Me.cbheatele.AutoSize = True
        Me.cbheatele.Location = New System.Drawing.Point(0, 43)
        Me.cbheatele.Name = "cbheatele"
        Me.cbheatele.Size = New System.Drawing.Size(61, 17)
        Me.cbheatele.TabIndex = 2
        Me.cbheatele.Text = "Electric"
        Me.cbheatele.UseVisualStyleBackColor = True
        '
        'cbheatind
        '
        Me.cbheatind.AutoSize = True
        Me.cbheatind.Location = New System.Drawing.Point(0, 28)
        Me.cbheatind.Name = "cbheatind"
        Me.cbheatind.Size = New System.Drawing.Size(61, 17)
        Me.cbheatind.TabIndex = 1
        Me.cbheatind.Text = "Indirect"
        Me.cbheatind.UseVisualStyleBackColor = True
        '
        'cbheatdir
        '
        Me.cbheatdir.AutoSize = True
        Me.cbheatdir.Location = New System.Drawing.Point(0, 13)
        Me.cbheatdir.Name = "cbheatdir"
        Me.cbheatdir.Size = New System.Drawing.Size(54, 17)
        Me.cbheatdir.TabIndex = 0
        Me.cbheatdir.Text = "Direct"
        Me.cbheatdir.UseVisualStyleBackColor = True
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.cbfdf)
        Me.GroupBox3.Controls.Add(Me.cbfbv)
        Me.GroupBox3.Location = New System.Drawing.Point(98, 72)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(122, 47)
        Me.GroupBox3.TabIndex = 6
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Filter/Damper"
        '
        'cbfdf
        '
        Me.cbfdf.AutoSize = True
        Me.cbfdf.Location = New System.Drawing.Point(1, 29)
        Me.cbfdf.Name = "cbfdf"
        Me.cbfdf.Size = New System.Drawing.Size(43, 17)
        Me.cbfdf.TabIndex = 1
        Me.cbfdf.Text = "Flat"
        Me.cbfdf.UseVisualStyleBackColor = True
        '
        'cbfbv
        '
        Me.cbfbv.AutoSize = True
        Me.cbfbv.Location = New System.Drawing.Point(1, 14)
        Me.cbfbv.Name = "cbfbv"
        Me.cbfbv.Size = New System.Drawing.Size(61, 17)
        Me.cbfbv.TabIndex = 0
        Me.cbfbv.Text = "V-Bank"
        Me.cbfbv.UseVisualStyleBackColor = True
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.cbimec)
        Me.GroupBox4.Controls.Add(Me.cbimh)
        Me.GroupBox4.Controls.Add(Me.cbimlp)
        Me.GroupBox4.Location = New System.Drawing.Point(98, 120)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(121, 66)
        Me.GroupBox4.TabIndex = 7
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Inlet Module"
        '
        'cbimec
        '
        Me.cbimec.AutoSize = True
        Me.cbimec.Location = New System.Drawing.Point(0, 47)
        Me.cbimec.Name = "cbimec"
        Me.cbimec.Size = New System.Drawing.Size(115, 17)
        Me.cbimec.TabIndex = 2
        Me.cbimec.TabStop = True
        Me.cbimec.Text = "Evaporative Cooler"
        Me.cbimec.UseVisualStyleBackColor = True
        '
        'cbimh
        '
        Me.cbimh.AutoSize = True
        Me.cbimh.Location = New System.Drawing.Point(0, 30)
        Me.cbimh.Name = "cbimh"
        Me.cbimh.Size = New System.Drawing.Size(51, 17)
        Me.cbimh.TabIndex = 1
        Me.cbimh.TabStop = True
        Me.cbimh.Text = "Hood"
        Me.cbimh.UseVisualStyleBackColor = True
        '
        'cbimlp
        '
        Me.cbimlp.AutoSize = True
        Me.cbimlp.Location = New System.Drawing.Point(0, 13)
        Me.cbimlp.Name = "cbimlp"
        Me.cbimlp.Size = New System.Drawing.Size(108, 17)
        Me.cbimlp.TabIndex = 0
        Me.cbimlp.TabStop = True
        Me.cbimlp.Text = "Louvered Plenum"
        Me.cbimlp.UseVisualStyleBackColor = True
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.cbmx2)
        Me.GroupBox5.Controls.Add(Me.cbmxet)
        Me.GroupBox5.Location = New System.Drawing.Point(97, 190)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(122, 47)
        Me.GroupBox5.TabIndex = 8
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Mixbox"
        '
        'cbmx2
        '
        Me.cbmx2.AutoSize = True
        Me.cbmx2.Location = New System.Drawing.Point(0, 30)
        Me.cbmx2.Name = "cbmx2"
        Me.cbmx2.Size = New System.Drawing.Size(59, 17)
        Me.cbmx2.TabIndex = 1
        Me.cbmx2.TabStop = True
        Me.cbmx2.Text = "MixBox"
        Me.cbmx2.UseVisualStyleBackColor = True
        '
        'cbmxet
        '
        Me.cbmxet.AutoSize = True
        Me.cbmxet.Location = New System.Drawing.Point(0, 13)
        Me.cbmxet.Name = "cbmxet"
        Me.cbmxet.Size = New System.Drawing.Size(54, 17)
        Me.cbmxet.TabIndex = 0
        Me.cbmxet.TabStop = True
        Me.cbmxet.Text = "80/20"
        Me.cbmxet.UseVisualStyleBackColor = True
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.BtnCalc)
        Me.GroupBox6.Controls.Add(Me.GroupBox7)
        Me.GroupBox6.Controls.Add(Me.cbCoil)
        Me.GroupBox6.Controls.Add(Me.cbFF)
        Me.GroupBox6.Controls.Add(Me.cbHR)
        Me.GroupBox6.Location = New System.Drawing.Point(226, 72)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(127, 165)
        Me.GroupBox6.TabIndex = 9
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "Custom"
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.cbcccw)
        Me.GroupBox7.Controls.Add(Me.cbcchw)
        Me.GroupBox7.Controls.Add(Me.cbccdx)
        Me.GroupBox7.Location = New System.Drawing.Point(21, 59)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(96, 60)
        Me.GroupBox7.TabIndex = 10
        Me.GroupBox7.TabStop = False
        '
        'cbcccw
        '
        Me.cbcccw.AutoSize = True
        Me.cbcccw.Location = New System.Drawing.Point(1, 38)
        Me.cbcccw.Name = "cbcccw"
        Me.cbcccw.Size = New System.Drawing.Size(88, 17)
        Me.cbcccw.TabIndex = 2
        Me.cbcccw.TabStop = True
        Me.cbcccw.Text = "Chilled Water"
        Me.cbcccw.UseVisualStyleBackColor = True
        '
        'cbcchw
        '
        Me.cbcchw.AutoSize = True
        Me.cbcchw.Location = New System.Drawing.Point(1, 23)
        Me.cbcchw.Name = "cbcchw"
        Me.cbcchw.Size = New System.Drawing.Size(74, 17)
        Me.cbcchw.TabIndex = 1
        Me.cbcchw.TabStop = True
        Me.cbcchw.Text = "Hot Water"
        Me.cbcchw.UseVisualStyleBackColor = True
        '
        'cbccdx
        '
        Me.cbccdx.AutoSize = True
        Me.cbccdx.Location = New System.Drawing.Point(1, 8)
        Me.cbccdx.Name = "cbccdx"
        Me.cbccdx.Size = New System.Drawing.Size(40, 17)
        Me.cbccdx.TabIndex = 0
        Me.cbccdx.TabStop = True
        Me.cbccdx.Text = "DX"
        Me.cbccdx.UseVisualStyleBackColor = True
        '
        'cbCoil
        '
        Me.cbCoil.AutoSize = True
        Me.cbCoil.Location = New System.Drawing.Point(7, 47)
        Me.cbCoil.Name = "cbCoil"
        Me.cbCoil.Size = New System.Drawing.Size(43, 17)
        Me.cbCoil.TabIndex = 2
        Me.cbCoil.Text = "Coil"
        Me.cbCoil.UseVisualStyleBackColor = True
        '
        'cbFF
        '
        Me.cbFF.AutoSize = True
        Me.cbFF.Location = New System.Drawing.Point(7, 30)
        Me.cbFF.Name = "cbFF"
        Me.cbFF.Size = New System.Drawing.Size(78, 17)
        Me.cbFF.TabIndex = 1
        Me.cbFF.Text = "Final Filters"
        Me.cbFF.UseVisualStyleBackColor = True
        '
        'cbHR
        '
        Me.cbHR.AutoSize = True
        Me.cbHR.Location = New System.Drawing.Point(7, 14)
        Me.cbHR.Name = "cbHR"
        Me.cbHR.Size = New System.Drawing.Size(98, 17)
        Me.cbHR.TabIndex = 0
        Me.cbHR.Text = "Heat Recovery"
        Me.cbHR.UseVisualStyleBackColor = True
        '
        'BtnCalc
        '
        Me.BtnCalc.Location = New System.Drawing.Point(7, 136)
        Me.BtnCalc.Name = "BtnCalc"
        Me.BtnCalc.Size = New System.Drawing.Size(114, 23)
        Me.BtnCalc.TabIndex = 11
        Me.BtnCalc.Text = "Finalize!"
        Me.BtnCalc.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(136, 16)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(41, 13)
        Me.Label2.TabIndex = 10
        Me.Label2.Text = "Models"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(265, 31)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(54, 13)
        Me.Label3.TabIndex = 11
        Me.Label3.Text = "Totals: $0"
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(490, 261)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.GroupBox6)
        Me.Controls.Add(Me.GroupBox5)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.ComboBox1)
        Me.Controls.Add(Me.NumericUpDown1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Form1"
        Me.Text = "Pricing"
        CType(Me.NumericUpDown1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents NumericUpDown1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents cbimec As System.Windows.Forms.RadioButton
    Friend WithEvents cbimh As System.Windows.Forms.RadioButton
    Friend WithEvents cbimlp As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents cbmx2 As System.Windows.Forms.RadioButton
    Friend WithEvents cbmxet As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents cbcccw As System.Windows.Forms.RadioButton
    Friend WithEvents cbcchw As System.Windows.Forms.RadioButton
    Friend WithEvents cbccdx As System.Windows.Forms.RadioButton
    Friend WithEvents cbCoil As System.Windows.Forms.CheckBox
    Friend WithEvents cbFF As System.Windows.Forms.CheckBox
    Friend WithEvents cbHR As System.Windows.Forms.CheckBox
    Friend WithEvents cbFanPlen As System.Windows.Forms.CheckBox
    Friend WithEvents cbFanBc As System.Windows.Forms.CheckBox
    Friend WithEvents cbfanFc As System.Windows.Forms.CheckBox
    Friend WithEvents cbfanProp As System.Windows.Forms.CheckBox
    Friend WithEvents cbheatele As System.Windows.Forms.CheckBox
    Friend WithEvents cbheatind As System.Windows.Forms.CheckBox
    Friend WithEvents cbheatdir As System.Windows.Forms.CheckBox
    Friend WithEvents cbfdf As System.Windows.Forms.CheckBox
    Friend WithEvents cbfbv As System.Windows.Forms.CheckBox
    Friend WithEvents BtnCalc As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label

End Class
