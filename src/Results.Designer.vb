<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Results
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Results))
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.fpo5 = New System.Windows.Forms.Label()
        Me.fpo4 = New System.Windows.Forms.Label()
        Me.fpo3 = New System.Windows.Forms.Label()
        Me.fpo2 = New System.Windows.Forms.Label()
        Me.fpo1 = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.cntrycode = New System.Windows.Forms.Label()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.t201x2 = New System.Windows.Forms.TextBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.t201x1 = New System.Windows.Forms.TextBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.t200x2 = New System.Windows.Forms.TextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.t200x1 = New System.Windows.Forms.TextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.t199x2 = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.t199x1 = New System.Windows.Forms.TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.t198x2 = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.t198x1 = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.t197x2 = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.t197x1 = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.fpo5)
        Me.GroupBox1.Controls.Add(Me.fpo4)
        Me.GroupBox1.Controls.Add(Me.fpo3)
        Me.GroupBox1.Controls.Add(Me.fpo2)
        Me.GroupBox1.Controls.Add(Me.fpo1)
        Me.GroupBox1.Location = New System.Drawing.Point(8, 12)
        Me.GroupBox1.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Padding = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.GroupBox1.Size = New System.Drawing.Size(149, 111)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Possible production week:"
        '
        'fpo5
        '
        Me.fpo5.AutoSize = True
        Me.fpo5.Location = New System.Drawing.Point(6, 84)
        Me.fpo5.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.fpo5.Name = "fpo5"
        Me.fpo5.Size = New System.Drawing.Size(108, 14)
        Me.fpo5.TabIndex = 4
        Me.fpo5.Text = "●   ##. week of 201#"
        '
        'fpo4
        '
        Me.fpo4.AutoSize = True
        Me.fpo4.Location = New System.Drawing.Point(6, 70)
        Me.fpo4.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.fpo4.Name = "fpo4"
        Me.fpo4.Size = New System.Drawing.Size(108, 14)
        Me.fpo4.TabIndex = 3
        Me.fpo4.Text = "●   ##. week of 200#"
        '
        'fpo3
        '
        Me.fpo3.AutoSize = True
        Me.fpo3.Location = New System.Drawing.Point(6, 56)
        Me.fpo3.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.fpo3.Name = "fpo3"
        Me.fpo3.Size = New System.Drawing.Size(108, 14)
        Me.fpo3.TabIndex = 2
        Me.fpo3.Text = "●   ##. week of 199#"
        '
        'fpo2
        '
        Me.fpo2.AutoSize = True
        Me.fpo2.Location = New System.Drawing.Point(6, 42)
        Me.fpo2.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.fpo2.Name = "fpo2"
        Me.fpo2.Size = New System.Drawing.Size(108, 14)
        Me.fpo2.TabIndex = 1
        Me.fpo2.Text = "●   ##. week of 198#"
        '
        'fpo1
        '
        Me.fpo1.AutoSize = True
        Me.fpo1.Location = New System.Drawing.Point(6, 28)
        Me.fpo1.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.fpo1.Name = "fpo1"
        Me.fpo1.Size = New System.Drawing.Size(108, 14)
        Me.fpo1.TabIndex = 0
        Me.fpo1.Text = "●   ##. week of 197#"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Label1)
        Me.GroupBox2.Controls.Add(Me.cntrycode)
        Me.GroupBox2.Location = New System.Drawing.Point(12, 129)
        Me.GroupBox2.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Padding = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.GroupBox2.Size = New System.Drawing.Size(143, 52)
        Me.GroupBox2.TabIndex = 1
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Manufactured in"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(6, 20)
        Me.Label1.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(23, 14)
        Me.Label1.TabIndex = 20
        Me.Label1.Text = "●   "
        '
        'cntrycode
        '
        Me.cntrycode.AutoSize = True
        Me.cntrycode.Location = New System.Drawing.Point(26, 20)
        Me.cntrycode.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.cntrycode.Name = "cntrycode"
        Me.cntrycode.Size = New System.Drawing.Size(90, 14)
        Me.cntrycode.TabIndex = 5
        Me.cntrycode.Text = "●   #countrycode"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.t201x2)
        Me.GroupBox3.Controls.Add(Me.Label15)
        Me.GroupBox3.Controls.Add(Me.t201x1)
        Me.GroupBox3.Controls.Add(Me.Label16)
        Me.GroupBox3.Controls.Add(Me.t200x2)
        Me.GroupBox3.Controls.Add(Me.Label13)
        Me.GroupBox3.Controls.Add(Me.t200x1)
        Me.GroupBox3.Controls.Add(Me.Label14)
        Me.GroupBox3.Controls.Add(Me.t199x2)
        Me.GroupBox3.Controls.Add(Me.Label11)
        Me.GroupBox3.Controls.Add(Me.t199x1)
        Me.GroupBox3.Controls.Add(Me.Label12)
        Me.GroupBox3.Controls.Add(Me.t198x2)
        Me.GroupBox3.Controls.Add(Me.Label9)
        Me.GroupBox3.Controls.Add(Me.t198x1)
        Me.GroupBox3.Controls.Add(Me.Label10)
        Me.GroupBox3.Controls.Add(Me.t197x2)
        Me.GroupBox3.Controls.Add(Me.Label8)
        Me.GroupBox3.Controls.Add(Me.t197x1)
        Me.GroupBox3.Controls.Add(Me.Label7)
        Me.GroupBox3.Location = New System.Drawing.Point(161, 13)
        Me.GroupBox3.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Padding = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.GroupBox3.Size = New System.Drawing.Size(542, 232)
        Me.GroupBox3.TabIndex = 2
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "That also means:"
        '
        't201x2
        '
        Me.t201x2.Location = New System.Drawing.Point(424, 118)
        Me.t201x2.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.t201x2.Name = "t201x2"
        Me.t201x2.ReadOnly = True
        Me.t201x2.Size = New System.Drawing.Size(100, 20)
        Me.t201x2.TabIndex = 19
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(268, 122)
        Me.Label15.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(154, 14)
        Me.Label15.TabIndex = 18
        Me.Label15.Text = "The last possible date, if 201x:"
        '
        't201x1
        '
        Me.t201x1.Location = New System.Drawing.Point(424, 90)
        Me.t201x1.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.t201x1.Name = "t201x1"
        Me.t201x1.ReadOnly = True
        Me.t201x1.Size = New System.Drawing.Size(100, 20)
        Me.t201x1.TabIndex = 17
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(268, 94)
        Me.Label16.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(156, 14)
        Me.Label16.TabIndex = 16
        Me.Label16.Text = "The first possible date, if 201x:"
        '
        't200x2
        '
        Me.t200x2.Location = New System.Drawing.Point(424, 51)
        Me.t200x2.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.t200x2.Name = "t200x2"
        Me.t200x2.ReadOnly = True
        Me.t200x2.Size = New System.Drawing.Size(100, 20)
        Me.t200x2.TabIndex = 15
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(268, 54)
        Me.Label13.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(154, 14)
        Me.Label13.TabIndex = 14
        Me.Label13.Text = "The last possible date, if 200x:"
        '
        't200x1
        '
        Me.t200x1.Location = New System.Drawing.Point(424, 23)
        Me.t200x1.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.t200x1.Name = "t200x1"
        Me.t200x1.ReadOnly = True
        Me.t200x1.Size = New System.Drawing.Size(100, 20)
        Me.t200x1.TabIndex = 13
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(268, 26)
        Me.Label14.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(156, 14)
        Me.Label14.TabIndex = 12
        Me.Label14.Text = "The first possible date, if 200x:"
        '
        't199x2
        '
        Me.t199x2.Location = New System.Drawing.Point(162, 187)
        Me.t199x2.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.t199x2.Name = "t199x2"
        Me.t199x2.ReadOnly = True
        Me.t199x2.Size = New System.Drawing.Size(100, 20)
        Me.t199x2.TabIndex = 11
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(6, 191)
        Me.Label11.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(154, 14)
        Me.Label11.TabIndex = 10
        Me.Label11.Text = "The last possible date, if 199x:"
        '
        't199x1
        '
        Me.t199x1.Location = New System.Drawing.Point(162, 159)
        Me.t199x1.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.t199x1.Name = "t199x1"
        Me.t199x1.ReadOnly = True
        Me.t199x1.Size = New System.Drawing.Size(100, 20)
        Me.t199x1.TabIndex = 9
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(6, 163)
        Me.Label12.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(156, 14)
        Me.Label12.TabIndex = 8
        Me.Label12.Text = "The first possible date, if 199x:"
        '
        't198x2
        '
        Me.t198x2.Location = New System.Drawing.Point(162, 118)
        Me.t198x2.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.t198x2.Name = "t198x2"
        Me.t198x2.ReadOnly = True
        Me.t198x2.Size = New System.Drawing.Size(100, 20)
        Me.t198x2.TabIndex = 7
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(6, 122)
        Me.Label9.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(154, 14)
        Me.Label9.TabIndex = 6
        Me.Label9.Text = "The last possible date, if 198x:"
        '
        't198x1
        '
        Me.t198x1.Location = New System.Drawing.Point(162, 90)
        Me.t198x1.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.t198x1.Name = "t198x1"
        Me.t198x1.ReadOnly = True
        Me.t198x1.Size = New System.Drawing.Size(100, 20)
        Me.t198x1.TabIndex = 5
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(6, 94)
        Me.Label10.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(156, 14)
        Me.Label10.TabIndex = 4
        Me.Label10.Text = "The first possible date, if 198x:"
        '
        't197x2
        '
        Me.t197x2.Location = New System.Drawing.Point(162, 51)
        Me.t197x2.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.t197x2.Name = "t197x2"
        Me.t197x2.ReadOnly = True
        Me.t197x2.Size = New System.Drawing.Size(100, 20)
        Me.t197x2.TabIndex = 3
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(6, 54)
        Me.Label8.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(154, 14)
        Me.Label8.TabIndex = 2
        Me.Label8.Text = "The last possible date, if 197x:"
        '
        't197x1
        '
        Me.t197x1.Location = New System.Drawing.Point(162, 23)
        Me.t197x1.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.t197x1.Name = "t197x1"
        Me.t197x1.ReadOnly = True
        Me.t197x1.Size = New System.Drawing.Size(100, 20)
        Me.t197x1.TabIndex = 1
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(6, 26)
        Me.Label7.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(156, 14)
        Me.Label7.TabIndex = 0
        Me.Label7.Text = "The first possible date, if 197x:"
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.Label2)
        Me.GroupBox4.Location = New System.Drawing.Point(12, 187)
        Me.GroupBox4.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Padding = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.GroupBox4.Size = New System.Drawing.Size(143, 58)
        Me.GroupBox4.TabIndex = 3
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Serialization Code"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(6, 25)
        Me.Label2.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(23, 14)
        Me.Label2.TabIndex = 20
        Me.Label2.Text = "●   "
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.Label3)
        Me.GroupBox5.Location = New System.Drawing.Point(12, 252)
        Me.GroupBox5.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Padding = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.GroupBox5.Size = New System.Drawing.Size(691, 164)
        Me.GroupBox5.TabIndex = 4
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "So which one is correct?!"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(6, 25)
        Me.Label3.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(658, 112)
        Me.Label3.TabIndex = 20
        Me.Label3.Text = resources.GetString("Label3.Text")
        '
        'LinkLabel1
        '
        Me.LinkLabel1.AutoSize = True
        Me.LinkLabel1.Location = New System.Drawing.Point(12, 427)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(701, 14)
        Me.LinkLabel1.TabIndex = 20
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "Copyright © 2005-2013 by WELLEZO/RALNETIX TECHNOLOGY CALBELIX. All rights reserved. Cli" & _
    "ck here to visit the WELLEZO CPU MUSEUM!"
        '
        'Results
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(722, 450)
        Me.Controls.Add(Me.LinkLabel1)
        Me.Controls.Add(Me.GroupBox5)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Results"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "DALRINIA FPO DECODER Version 1.0"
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
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents fpo5 As System.Windows.Forms.Label
    Friend WithEvents fpo4 As System.Windows.Forms.Label
    Friend WithEvents fpo3 As System.Windows.Forms.Label
    Friend WithEvents fpo2 As System.Windows.Forms.Label
    Friend WithEvents fpo1 As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents cntrycode As System.Windows.Forms.Label
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents t197x2 As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents t197x1 As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents t201x2 As System.Windows.Forms.TextBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents t201x1 As System.Windows.Forms.TextBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents t200x2 As System.Windows.Forms.TextBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents t200x1 As System.Windows.Forms.TextBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents t199x2 As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents t199x1 As System.Windows.Forms.TextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents t198x2 As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents t198x1 As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents LinkLabel1 As System.Windows.Forms.LinkLabel
End Class
