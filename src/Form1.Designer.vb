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
        Me.picRuller = New System.Windows.Forms.PictureBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txtWidth = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.txtHeight = New System.Windows.Forms.TextBox()
        Me.btnAbout = New System.Windows.Forms.Button()
        Me.btnSet = New System.Windows.Forms.Button()
        Me.lblHidden = New System.Windows.Forms.Label()
        Me.picRed = New System.Windows.Forms.PictureBox()
        Me.picGris = New System.Windows.Forms.PictureBox()
        Me.picBlue = New System.Windows.Forms.PictureBox()
        CType(Me.picRuller, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picRed, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picGris, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picBlue, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'picRuller
        '
        Me.picRuller.BackColor = System.Drawing.Color.Lime
        Me.picRuller.Location = New System.Drawing.Point(84, 12)
        Me.picRuller.Name = "picRuller"
        Me.picRuller.Size = New System.Drawing.Size(377, 148)
        Me.picRuller.TabIndex = 0
        Me.picRuller.TabStop = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(12, 12)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(58, 13)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Width (px):"
        '
        'txtWidth
        '
        Me.txtWidth.Location = New System.Drawing.Point(15, 28)
        Me.txtWidth.Name = "txtWidth"
        Me.txtWidth.Size = New System.Drawing.Size(63, 20)
        Me.txtWidth.TabIndex = 3
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(12, 51)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(61, 13)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "Height (px):"
        '
        'txtHeight
        '
        Me.txtHeight.Location = New System.Drawing.Point(15, 67)
        Me.txtHeight.Name = "txtHeight"
        Me.txtHeight.Size = New System.Drawing.Size(63, 20)
        Me.txtHeight.TabIndex = 5
        '
        'btnAbout
        '
        Me.btnAbout.Location = New System.Drawing.Point(15, 137)
        Me.btnAbout.Name = "btnAbout"
        Me.btnAbout.Size = New System.Drawing.Size(63, 23)
        Me.btnAbout.TabIndex = 6
        Me.btnAbout.Text = "About"
        Me.btnAbout.UseVisualStyleBackColor = True
        '
        'btnSet
        '
        Me.btnSet.Location = New System.Drawing.Point(15, 93)
        Me.btnSet.Name = "btnSet"
        Me.btnSet.Size = New System.Drawing.Size(63, 23)
        Me.btnSet.TabIndex = 7
        Me.btnSet.Text = "Set Size"
        Me.btnSet.UseVisualStyleBackColor = True
        '
        'lblHidden
        '
        Me.lblHidden.AutoSize = True
        Me.lblHidden.BackColor = System.Drawing.Color.Lime
        Me.lblHidden.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHidden.Location = New System.Drawing.Point(100, 28)
        Me.lblHidden.Name = "lblHidden"
        Me.lblHidden.Size = New System.Drawing.Size(55, 20)
        Me.lblHidden.TabIndex = 8
        Me.lblHidden.Text = "Hello!"
        Me.lblHidden.Visible = False
        '
        'picRed
        '
        Me.picRed.BackColor = System.Drawing.Color.Red
        Me.picRed.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.picRed.Location = New System.Drawing.Point(18, 119)
        Me.picRed.Name = "picRed"
        Me.picRed.Size = New System.Drawing.Size(15, 15)
        Me.picRed.TabIndex = 9
        Me.picRed.TabStop = False
        '
        'picGris
        '
        Me.picGris.BackColor = System.Drawing.Color.Gainsboro
        Me.picGris.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.picGris.Location = New System.Drawing.Point(60, 119)
        Me.picGris.Name = "picGris"
        Me.picGris.Size = New System.Drawing.Size(15, 15)
        Me.picGris.TabIndex = 10
        Me.picGris.TabStop = False
        '
        'picBlue
        '
        Me.picBlue.BackColor = System.Drawing.Color.LightSeaGreen
        Me.picBlue.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.picBlue.Location = New System.Drawing.Point(39, 119)
        Me.picBlue.Name = "picBlue"
        Me.picBlue.Size = New System.Drawing.Size(15, 15)
        Me.picBlue.TabIndex = 11
        Me.picBlue.TabStop = False
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.LightSeaGreen
        Me.ClientSize = New System.Drawing.Size(473, 172)
        Me.Controls.Add(Me.picBlue)
        Me.Controls.Add(Me.picGris)
        Me.Controls.Add(Me.picRed)
        Me.Controls.Add(Me.lblHidden)
        Me.Controls.Add(Me.btnSet)
        Me.Controls.Add(Me.btnAbout)
        Me.Controls.Add(Me.txtHeight)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.txtWidth)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.picRuller)
        Me.Name = "Form1"
        Me.Text = "Ruler"
        Me.TransparencyKey = System.Drawing.Color.Lime
        CType(Me.picRuller, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picRed, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picGris, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picBlue, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents picRuller As System.Windows.Forms.PictureBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtWidth As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txtHeight As System.Windows.Forms.TextBox
    Friend WithEvents btnAbout As System.Windows.Forms.Button
    Friend WithEvents btnSet As System.Windows.Forms.Button
    Friend WithEvents lblHidden As System.Windows.Forms.Label
    Friend WithEvents picRed As System.Windows.Forms.PictureBox
    Friend WithEvents picGris As System.Windows.Forms.PictureBox
    Friend WithEvents picBlue As System.Windows.Forms.PictureBox

End Class
