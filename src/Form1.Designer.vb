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
        Me.interpoluj = New System.Windows.Forms.Button()
        Me.txtp1h1 = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txtp1h0 = New System.Windows.Forms.TextBox()
        Me.txtp1h2 = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.txtp2h2 = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.txtp2h0 = New System.Windows.Forms.TextBox()
        Me.txtp2h1 = New System.Windows.Forms.TextBox()
        Me.nuluj = New System.Windows.Forms.Button()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'interpoluj
        '
        Me.interpoluj.Location = New System.Drawing.Point(12, 90)
        Me.interpoluj.Name = "interpoluj"
        Me.interpoluj.Size = New System.Drawing.Size(445, 27)
        Me.interpoluj.TabIndex = 0
        Me.interpoluj.Text = "Interpoluj"
        Me.interpoluj.UseVisualStyleBackColor = True
        '
        'txtp1h1
        '
        Me.txtp1h1.Location = New System.Drawing.Point(12, 25)
        Me.txtp1h1.Name = "txtp1h1"
        Me.txtp1h1.Size = New System.Drawing.Size(161, 20)
        Me.txtp1h1.TabIndex = 1
        Me.txtp1h1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(179, 9)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(161, 13)
        Me.Label2.TabIndex = 4
        Me.Label2.Text = "interpolační hodnota"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtp1h0
        '
        Me.txtp1h0.Location = New System.Drawing.Point(179, 25)
        Me.txtp1h0.Name = "txtp1h0"
        Me.txtp1h0.Size = New System.Drawing.Size(161, 20)
        Me.txtp1h0.TabIndex = 3
        Me.txtp1h0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtp1h2
        '
        Me.txtp1h2.Location = New System.Drawing.Point(346, 25)
        Me.txtp1h2.Name = "txtp1h2"
        Me.txtp1h2.Size = New System.Drawing.Size(161, 20)
        Me.txtp1h2.TabIndex = 5
        Me.txtp1h2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(12, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(161, 13)
        Me.Label1.TabIndex = 6
        Me.Label1.Text = "1. mez"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(346, 9)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(161, 13)
        Me.Label3.TabIndex = 7
        Me.Label3.Text = "2.mez"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(346, 74)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(161, 13)
        Me.Label4.TabIndex = 13
        Me.Label4.Text = "2.mez"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(12, 74)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(161, 13)
        Me.Label5.TabIndex = 12
        Me.Label5.Text = "1. mez"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtp2h2
        '
        Me.txtp2h2.Location = New System.Drawing.Point(346, 51)
        Me.txtp2h2.Name = "txtp2h2"
        Me.txtp2h2.Size = New System.Drawing.Size(161, 20)
        Me.txtp2h2.TabIndex = 11
        Me.txtp2h2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label6.Location = New System.Drawing.Point(179, 74)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(161, 13)
        Me.Label6.TabIndex = 10
        Me.Label6.Text = "interpolovaná hodnota"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtp2h0
        '
        Me.txtp2h0.BackColor = System.Drawing.SystemColors.Info
        Me.txtp2h0.Location = New System.Drawing.Point(179, 51)
        Me.txtp2h0.Name = "txtp2h0"
        Me.txtp2h0.ReadOnly = True
        Me.txtp2h0.Size = New System.Drawing.Size(161, 20)
        Me.txtp2h0.TabIndex = 9
        Me.txtp2h0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtp2h1
        '
        Me.txtp2h1.Location = New System.Drawing.Point(12, 51)
        Me.txtp2h1.Name = "txtp2h1"
        Me.txtp2h1.Size = New System.Drawing.Size(161, 20)
        Me.txtp2h1.TabIndex = 8
        Me.txtp2h1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'nuluj
        '
        Me.nuluj.Location = New System.Drawing.Point(463, 90)
        Me.nuluj.Name = "nuluj"
        Me.nuluj.Size = New System.Drawing.Size(44, 26)
        Me.nuluj.TabIndex = 14
        Me.nuluj.Text = "0"
        Me.nuluj.UseVisualStyleBackColor = True
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(281, 119)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(226, 13)
        Me.Label7.TabIndex = 15
        Me.Label7.Text = "ver. 0.2 © ixbeRen"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(521, 139)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.nuluj)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.txtp2h2)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.txtp2h0)
        Me.Controls.Add(Me.txtp2h1)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.txtp1h2)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.txtp1h0)
        Me.Controls.Add(Me.txtp1h1)
        Me.Controls.Add(Me.interpoluj)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "Form1"
        Me.Text = "Lineární interpolace (i extrapolace)"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents interpoluj As System.Windows.Forms.Button
    Friend WithEvents txtp1h1 As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtp1h0 As System.Windows.Forms.TextBox
    Friend WithEvents txtp1h2 As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents txtp2h2 As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents txtp2h0 As System.Windows.Forms.TextBox
    Friend WithEvents txtp2h1 As System.Windows.Forms.TextBox
    Friend WithEvents nuluj As System.Windows.Forms.Button
    Friend WithEvents Label7 As System.Windows.Forms.Label

End Class
