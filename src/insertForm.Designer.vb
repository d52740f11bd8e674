<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class insertForm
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
        Me.txtSoupName = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.txtSoupDescription = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.txtSoupCost = New System.Windows.Forms.TextBox()
        Me.btnInsert = New System.Windows.Forms.Button()
        Me.cboDropDownBrand = New System.Windows.Forms.ComboBox()
        Me.SuspendLayout()
        '
        'txtSoupName
        '
        Me.txtSoupName.Location = New System.Drawing.Point(149, 54)
        Me.txtSoupName.Name = "txtSoupName"
        Me.txtSoupName.Size = New System.Drawing.Size(100, 20)
        Me.txtSoupName.TabIndex = 0
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(101, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(70, 13)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Insert Soup"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(48, 54)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(35, 13)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Name"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(48, 91)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(60, 13)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "Description"
        '
        'txtSoupDescription
        '
        Me.txtSoupDescription.Location = New System.Drawing.Point(149, 91)
        Me.txtSoupDescription.Name = "txtSoupDescription"
        Me.txtSoupDescription.Size = New System.Drawing.Size(100, 20)
        Me.txtSoupDescription.TabIndex = 3
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(48, 127)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(28, 13)
        Me.Label4.TabIndex = 6
        Me.Label4.Text = "Cost"
        '
        'txtSoupCost
        '
        Me.txtSoupCost.Location = New System.Drawing.Point(149, 127)
        Me.txtSoupCost.Name = "txtSoupCost"
        Me.txtSoupCost.Size = New System.Drawing.Size(100, 20)
        Me.txtSoupCost.TabIndex = 5
        '
        'btnInsert
        '
        Me.btnInsert.Location = New System.Drawing.Point(104, 189)
        Me.btnInsert.Name = "btnInsert"
        Me.btnInsert.Size = New System.Drawing.Size(75, 23)
        Me.btnInsert.TabIndex = 7
        Me.btnInsert.Text = "Insert Soup"
        Me.btnInsert.UseVisualStyleBackColor = True
        '
        'cboDropDownBrand
        '
        Me.cboDropDownBrand.FormattingEnabled = True
        Me.cboDropDownBrand.Location = New System.Drawing.Point(104, 153)
        Me.cboDropDownBrand.Name = "cboDropDownBrand"
        Me.cboDropDownBrand.Size = New System.Drawing.Size(121, 21)
        Me.cboDropDownBrand.TabIndex = 8
        '
        'insertForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(284, 262)
        Me.Controls.Add(Me.cboDropDownBrand)
        Me.Controls.Add(Me.btnInsert)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.txtSoupCost)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.txtSoupDescription)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.txtSoupName)
        Me.Name = "insertForm"
        Me.Text = "insertForm"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents txtSoupName As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txtSoupDescription As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txtSoupCost As System.Windows.Forms.TextBox
    Friend WithEvents btnInsert As System.Windows.Forms.Button
    Friend WithEvents cboDropDownBrand As System.Windows.Forms.ComboBox
End Class
