<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SosajiciPtak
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
        Me.components = New System.ComponentModel.Container
        Me.Casovac = New System.Windows.Forms.Timer(Me.components)
        Me.btnSosej = New System.Windows.Forms.Button
        Me.btnReset = New System.Windows.Forms.Button
        Me.nadoba0 = New System.Windows.Forms.PictureBox
        Me.ptak2 = New System.Windows.Forms.PictureBox
        Me.ptak1 = New System.Windows.Forms.PictureBox
        Me.nadoba = New System.Windows.Forms.PictureBox
        Me.ptak = New System.Windows.Forms.PictureBox
        Me.nadoba6 = New System.Windows.Forms.PictureBox
        Me.nadoba5 = New System.Windows.Forms.PictureBox
        Me.nadoba4 = New System.Windows.Forms.PictureBox
        Me.nadoba3 = New System.Windows.Forms.PictureBox
        Me.nadoba2 = New System.Windows.Forms.PictureBox
        Me.nadoba1 = New System.Windows.Forms.PictureBox
        Me.btnOtevrit = New System.Windows.Forms.Button
        Me.dlgOtevrit = New System.Windows.Forms.OpenFileDialog
        CType(Me.nadoba0, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ptak2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ptak1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nadoba, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ptak, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nadoba6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nadoba5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nadoba4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nadoba3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nadoba2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nadoba1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Casovac
        '
        Me.Casovac.Interval = 500
        '
        'btnSosej
        '
        Me.btnSosej.Location = New System.Drawing.Point(632, 18)
        Me.btnSosej.Name = "btnSosej"
        Me.btnSosej.Size = New System.Drawing.Size(92, 31)
        Me.btnSosej.TabIndex = 11
        Me.btnSosej.Text = "!!! Sosej !!!"
        Me.btnSosej.UseVisualStyleBackColor = True
        '
        'btnReset
        '
        Me.btnReset.Location = New System.Drawing.Point(632, 55)
        Me.btnReset.Name = "btnReset"
        Me.btnReset.Size = New System.Drawing.Size(91, 25)
        Me.btnReset.TabIndex = 12
        Me.btnReset.Text = "Reset"
        Me.btnReset.UseVisualStyleBackColor = True
        '
        'nadoba0
        '
        Me.nadoba0.Image = My.Resources.Resources.n0
        Me.nadoba0.Location = New System.Drawing.Point(702, 302)
        Me.nadoba0.Name = "nadoba0"
        Me.nadoba0.Size = New System.Drawing.Size(18, 18)
        Me.nadoba0.TabIndex = 13
        Me.nadoba0.TabStop = False
        Me.nadoba0.Visible = False
        '
        'ptak2
        '
        Me.ptak2.Image = My.Resources.Resources.ptak1
        Me.ptak2.Location = New System.Drawing.Point(683, 326)
        Me.ptak2.Name = "ptak2"
        Me.ptak2.Size = New System.Drawing.Size(13, 18)
        Me.ptak2.TabIndex = 10
        Me.ptak2.TabStop = False
        Me.ptak2.Visible = False
        '
        'ptak1
        '
        Me.ptak1.Image = My.Resources.Resources.ptak2
        Me.ptak1.Location = New System.Drawing.Point(683, 308)
        Me.ptak1.Name = "ptak1"
        Me.ptak1.Size = New System.Drawing.Size(13, 12)
        Me.ptak1.TabIndex = 9
        Me.ptak1.TabStop = False
        Me.ptak1.Visible = False
        '
        'nadoba
        '
        Me.nadoba.Image = My.Resources.Resources.n0
        Me.nadoba.Location = New System.Drawing.Point(32, 272)
        Me.nadoba.Name = "nadoba"
        Me.nadoba.Size = New System.Drawing.Size(239, 140)
        Me.nadoba.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.nadoba.TabIndex = 8
        Me.nadoba.TabStop = False
        '
        'ptak
        '
        Me.ptak.Image = My.Resources.Resources.ptak2
        Me.ptak.Location = New System.Drawing.Point(12, 12)
        Me.ptak.Name = "ptak"
        Me.ptak.Size = New System.Drawing.Size(585, 465)
        Me.ptak.TabIndex = 7
        Me.ptak.TabStop = False
        '
        'nadoba6
        '
        Me.nadoba6.Image = My.Resources.Resources.n6
        Me.nadoba6.Location = New System.Drawing.Point(703, 449)
        Me.nadoba6.Name = "nadoba6"
        Me.nadoba6.Size = New System.Drawing.Size(22, 18)
        Me.nadoba6.TabIndex = 5
        Me.nadoba6.TabStop = False
        Me.nadoba6.Visible = False
        '
        'nadoba5
        '
        Me.nadoba5.Image = My.Resources.Resources.n5
        Me.nadoba5.Location = New System.Drawing.Point(703, 421)
        Me.nadoba5.Name = "nadoba5"
        Me.nadoba5.Size = New System.Drawing.Size(22, 22)
        Me.nadoba5.TabIndex = 4
        Me.nadoba5.TabStop = False
        Me.nadoba5.Visible = False
        '
        'nadoba4
        '
        Me.nadoba4.Image = My.Resources.Resources.n4
        Me.nadoba4.Location = New System.Drawing.Point(703, 397)
        Me.nadoba4.Name = "nadoba4"
        Me.nadoba4.Size = New System.Drawing.Size(22, 18)
        Me.nadoba4.TabIndex = 3
        Me.nadoba4.TabStop = False
        Me.nadoba4.Visible = False
        '
        'nadoba3
        '
        Me.nadoba3.Image = My.Resources.Resources.n3
        Me.nadoba3.Location = New System.Drawing.Point(703, 373)
        Me.nadoba3.Name = "nadoba3"
        Me.nadoba3.Size = New System.Drawing.Size(22, 18)
        Me.nadoba3.TabIndex = 2
        Me.nadoba3.TabStop = False
        Me.nadoba3.Visible = False
        '
        'nadoba2
        '
        Me.nadoba2.Image = My.Resources.Resources.n2
        Me.nadoba2.Location = New System.Drawing.Point(702, 349)
        Me.nadoba2.Name = "nadoba2"
        Me.nadoba2.Size = New System.Drawing.Size(23, 18)
        Me.nadoba2.TabIndex = 1
        Me.nadoba2.TabStop = False
        Me.nadoba2.Visible = False
        '
        'nadoba1
        '
        Me.nadoba1.Image = My.Resources.Resources.n1
        Me.nadoba1.Location = New System.Drawing.Point(703, 326)
        Me.nadoba1.Name = "nadoba1"
        Me.nadoba1.Size = New System.Drawing.Size(17, 17)
        Me.nadoba1.TabIndex = 0
        Me.nadoba1.TabStop = False
        Me.nadoba1.Visible = False
        '
        'btnOtevrit
        '
        Me.btnOtevrit.BackColor = System.Drawing.Color.Lime
        Me.btnOtevrit.Location = New System.Drawing.Point(632, 86)
        Me.btnOtevrit.Name = "btnOtevrit"
        Me.btnOtevrit.Size = New System.Drawing.Size(90, 26)
        Me.btnOtevrit.TabIndex = 14
        Me.btnOtevrit.Text = "Načti obrázek"
        Me.btnOtevrit.UseVisualStyleBackColor = False
        '
        'SosajiciPtak
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(772, 528)
        Me.Controls.Add(Me.btnOtevrit)
        Me.Controls.Add(Me.nadoba0)
        Me.Controls.Add(Me.btnReset)
        Me.Controls.Add(Me.btnSosej)
        Me.Controls.Add(Me.ptak2)
        Me.Controls.Add(Me.ptak1)
        Me.Controls.Add(Me.nadoba)
        Me.Controls.Add(Me.ptak)
        Me.Controls.Add(Me.nadoba6)
        Me.Controls.Add(Me.nadoba5)
        Me.Controls.Add(Me.nadoba4)
        Me.Controls.Add(Me.nadoba3)
        Me.Controls.Add(Me.nadoba2)
        Me.Controls.Add(Me.nadoba1)
        Me.Name = "SosajiciPtak"
        Me.Text = "Sosající pták - práce s objekty Timer a PictureBox"
        CType(Me.nadoba0, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ptak2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ptak1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nadoba, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ptak, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nadoba6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nadoba5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nadoba4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nadoba3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nadoba2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nadoba1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Casovac As System.Windows.Forms.Timer
    Friend WithEvents nadoba1 As System.Windows.Forms.PictureBox
    Friend WithEvents nadoba2 As System.Windows.Forms.PictureBox
    Friend WithEvents nadoba3 As System.Windows.Forms.PictureBox
    Friend WithEvents nadoba4 As System.Windows.Forms.PictureBox
    Friend WithEvents nadoba5 As System.Windows.Forms.PictureBox
    Friend WithEvents nadoba6 As System.Windows.Forms.PictureBox
    Friend WithEvents ptak As System.Windows.Forms.PictureBox
    Friend WithEvents nadoba As System.Windows.Forms.PictureBox
    Friend WithEvents ptak1 As System.Windows.Forms.PictureBox
    Friend WithEvents ptak2 As System.Windows.Forms.PictureBox
    Friend WithEvents btnSosej As System.Windows.Forms.Button
    Friend WithEvents btnReset As System.Windows.Forms.Button
    Friend WithEvents nadoba0 As System.Windows.Forms.PictureBox
    Friend WithEvents btnOtevrit As System.Windows.Forms.Button
    Friend WithEvents dlgOtevrit As System.Windows.Forms.OpenFileDialog

End Class
