<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormSalesTaxCalc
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormSalesTaxCalc))
        Me.PictureBoxLogo = New System.Windows.Forms.PictureBox()
        Me.LabelSalesTaxCalc = New System.Windows.Forms.Label()
        Me.TextBoxItemName = New System.Windows.Forms.TextBox()
        Me.LabelItemName = New System.Windows.Forms.Label()
        Me.LabelItemPrice = New System.Windows.Forms.Label()
        Me.LabelTax = New System.Windows.Forms.Label()
        Me.TextBoxTax = New System.Windows.Forms.TextBox()
        Me.LabelTotal = New System.Windows.Forms.Label()
        Me.TextBoxTotal = New System.Windows.Forms.TextBox()
        Me.LabelStoreName = New System.Windows.Forms.Label()
        Me.ButtonCalculate = New System.Windows.Forms.Button()
        Me.ButtonClear = New System.Windows.Forms.Button()
        Me.ButtonExit = New System.Windows.Forms.Button()
        Me.TextBoxItemListPrice = New System.Windows.Forms.TextBox()
        Me.LabelWannaGoAgain = New System.Windows.Forms.Label()
        Me.LabelKeysActive = New System.Windows.Forms.Label()
        CType(Me.PictureBoxLogo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PictureBoxLogo
        '
        Me.PictureBoxLogo.BackColor = System.Drawing.Color.Transparent
        Me.PictureBoxLogo.Image = CType(resources.GetObject("PictureBoxLogo.Image"), System.Drawing.Image)
        Me.PictureBoxLogo.Location = New System.Drawing.Point(105, 480)
        Me.PictureBoxLogo.Name = "PictureBoxLogo"
        Me.PictureBoxLogo.Size = New System.Drawing.Size(157, 75)
        Me.PictureBoxLogo.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBoxLogo.TabIndex = 0
        Me.PictureBoxLogo.TabStop = False
        '
        'LabelSalesTaxCalc
        '
        Me.LabelSalesTaxCalc.AutoSize = True
        Me.LabelSalesTaxCalc.BackColor = System.Drawing.Color.Transparent
        Me.LabelSalesTaxCalc.Font = New System.Drawing.Font("Engravers MT", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelSalesTaxCalc.ForeColor = System.Drawing.Color.OldLace
        Me.LabelSalesTaxCalc.Location = New System.Drawing.Point(58, 61)
        Me.LabelSalesTaxCalc.Name = "LabelSalesTaxCalc"
        Me.LabelSalesTaxCalc.Size = New System.Drawing.Size(345, 22)
        Me.LabelSalesTaxCalc.TabIndex = 2
        Me.LabelSalesTaxCalc.Text = "Sales Tax Calculator"
        '
        'TextBoxItemName
        '
        Me.TextBoxItemName.BackColor = System.Drawing.Color.FromArgb(CType(CType(34, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TextBoxItemName.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBoxItemName.Font = New System.Drawing.Font("OCR A Extended", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxItemName.ForeColor = System.Drawing.Color.Red
        Me.TextBoxItemName.Location = New System.Drawing.Point(240, 104)
        Me.TextBoxItemName.MaxLength = 72
        Me.TextBoxItemName.Name = "TextBoxItemName"
        Me.TextBoxItemName.Size = New System.Drawing.Size(339, 27)
        Me.TextBoxItemName.TabIndex = 1
        Me.TextBoxItemName.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBoxItemName.UseWaitCursor = True
        '
        'LabelItemName
        '
        Me.LabelItemName.AutoSize = True
        Me.LabelItemName.BackColor = System.Drawing.Color.Transparent
        Me.LabelItemName.Font = New System.Drawing.Font("OCR A Extended", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelItemName.ForeColor = System.Drawing.Color.Black
        Me.LabelItemName.Location = New System.Drawing.Point(58, 110)
        Me.LabelItemName.Name = "LabelItemName"
        Me.LabelItemName.Size = New System.Drawing.Size(141, 20)
        Me.LabelItemName.TabIndex = 3
        Me.LabelItemName.Text = "Name of Item"
        '
        'LabelItemPrice
        '
        Me.LabelItemPrice.AutoSize = True
        Me.LabelItemPrice.BackColor = System.Drawing.Color.Transparent
        Me.LabelItemPrice.Font = New System.Drawing.Font("OCR A Extended", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelItemPrice.ForeColor = System.Drawing.Color.Black
        Me.LabelItemPrice.Location = New System.Drawing.Point(58, 145)
        Me.LabelItemPrice.Name = "LabelItemPrice"
        Me.LabelItemPrice.Size = New System.Drawing.Size(174, 20)
        Me.LabelItemPrice.TabIndex = 5
        Me.LabelItemPrice.Text = "Item List Price"
        '
        'LabelTax
        '
        Me.LabelTax.AutoSize = True
        Me.LabelTax.BackColor = System.Drawing.Color.Transparent
        Me.LabelTax.Font = New System.Drawing.Font("OCR A Extended", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelTax.ForeColor = System.Drawing.Color.Black
        Me.LabelTax.Location = New System.Drawing.Point(58, 227)
        Me.LabelTax.Name = "LabelTax"
        Me.LabelTax.Size = New System.Drawing.Size(119, 20)
        Me.LabelTax.TabIndex = 7
        Me.LabelTax.Text = "Tax......."
        '
        'TextBoxTax
        '
        Me.TextBoxTax.BackColor = System.Drawing.Color.FromArgb(CType(CType(34, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TextBoxTax.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBoxTax.Enabled = False
        Me.TextBoxTax.Font = New System.Drawing.Font("OCR A Extended", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxTax.ForeColor = System.Drawing.Color.Red
        Me.TextBoxTax.Location = New System.Drawing.Point(240, 221)
        Me.TextBoxTax.MaxLength = 12
        Me.TextBoxTax.Name = "TextBoxTax"
        Me.TextBoxTax.Size = New System.Drawing.Size(339, 27)
        Me.TextBoxTax.TabIndex = 6
        Me.TextBoxTax.TabStop = False
        Me.TextBoxTax.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'LabelTotal
        '
        Me.LabelTotal.AutoSize = True
        Me.LabelTotal.BackColor = System.Drawing.Color.Transparent
        Me.LabelTotal.Font = New System.Drawing.Font("OCR A Extended", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelTotal.ForeColor = System.Drawing.Color.Black
        Me.LabelTotal.Location = New System.Drawing.Point(58, 259)
        Me.LabelTotal.Name = "LabelTotal"
        Me.LabelTotal.Size = New System.Drawing.Size(119, 20)
        Me.LabelTotal.TabIndex = 9
        Me.LabelTotal.Text = "Total....."
        '
        'TextBoxTotal
        '
        Me.TextBoxTotal.BackColor = System.Drawing.Color.FromArgb(CType(CType(34, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TextBoxTotal.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBoxTotal.Enabled = False
        Me.TextBoxTotal.Font = New System.Drawing.Font("OCR A Extended", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxTotal.ForeColor = System.Drawing.Color.Red
        Me.TextBoxTotal.Location = New System.Drawing.Point(240, 253)
        Me.TextBoxTotal.MaxLength = 12
        Me.TextBoxTotal.Name = "TextBoxTotal"
        Me.TextBoxTotal.Size = New System.Drawing.Size(339, 27)
        Me.TextBoxTotal.TabIndex = 8
        Me.TextBoxTotal.TabStop = False
        Me.TextBoxTotal.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'LabelStoreName
        '
        Me.LabelStoreName.AutoSize = True
        Me.LabelStoreName.BackColor = System.Drawing.Color.Transparent
        Me.LabelStoreName.Font = New System.Drawing.Font("Engravers MT", 18.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelStoreName.ForeColor = System.Drawing.Color.OldLace
        Me.LabelStoreName.Location = New System.Drawing.Point(57, 23)
        Me.LabelStoreName.Name = "LabelStoreName"
        Me.LabelStoreName.Size = New System.Drawing.Size(458, 28)
        Me.LabelStoreName.TabIndex = 10
        Me.LabelStoreName.Text = "Generic Company Store"
        '
        'ButtonCalculate
        '
        Me.ButtonCalculate.BackColor = System.Drawing.Color.Goldenrod
        Me.ButtonCalculate.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.ButtonCalculate.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ButtonCalculate.Font = New System.Drawing.Font("OCR A Extended", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonCalculate.ForeColor = System.Drawing.Color.Black
        Me.ButtonCalculate.Location = New System.Drawing.Point(418, 172)
        Me.ButtonCalculate.Name = "ButtonCalculate"
        Me.ButtonCalculate.Size = New System.Drawing.Size(161, 43)
        Me.ButtonCalculate.TabIndex = 3
        Me.ButtonCalculate.Text = "Display Cost"
        Me.ButtonCalculate.UseVisualStyleBackColor = False
        '
        'ButtonClear
        '
        Me.ButtonClear.BackColor = System.Drawing.Color.Goldenrod
        Me.ButtonClear.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.ButtonClear.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ButtonClear.Font = New System.Drawing.Font("OCR A Extended", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonClear.ForeColor = System.Drawing.Color.Black
        Me.ButtonClear.Location = New System.Drawing.Point(240, 172)
        Me.ButtonClear.Name = "ButtonClear"
        Me.ButtonClear.Size = New System.Drawing.Size(161, 43)
        Me.ButtonClear.TabIndex = 4
        Me.ButtonClear.Text = "Clear"
        Me.ButtonClear.UseVisualStyleBackColor = False
        '
        'ButtonExit
        '
        Me.ButtonExit.BackColor = System.Drawing.Color.Goldenrod
        Me.ButtonExit.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.ButtonExit.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ButtonExit.Font = New System.Drawing.Font("OCR A Extended", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonExit.ForeColor = System.Drawing.Color.Black
        Me.ButtonExit.Location = New System.Drawing.Point(452, 480)
        Me.ButtonExit.Name = "ButtonExit"
        Me.ButtonExit.Size = New System.Drawing.Size(414, 65)
        Me.ButtonExit.TabIndex = 5
        Me.ButtonExit.Text = "EXIT"
        Me.ButtonExit.UseVisualStyleBackColor = False
        '
        'TextBoxItemListPrice
        '
        Me.TextBoxItemListPrice.BackColor = System.Drawing.Color.FromArgb(CType(CType(34, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TextBoxItemListPrice.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBoxItemListPrice.Font = New System.Drawing.Font("OCR A Extended", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxItemListPrice.ForeColor = System.Drawing.Color.Red
        Me.TextBoxItemListPrice.Location = New System.Drawing.Point(240, 138)
        Me.TextBoxItemListPrice.MaxLength = 72
        Me.TextBoxItemListPrice.Name = "TextBoxItemListPrice"
        Me.TextBoxItemListPrice.Size = New System.Drawing.Size(339, 27)
        Me.TextBoxItemListPrice.TabIndex = 2
        Me.TextBoxItemListPrice.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'LabelWannaGoAgain
        '
        Me.LabelWannaGoAgain.AutoSize = True
        Me.LabelWannaGoAgain.BackColor = System.Drawing.Color.FromArgb(CType(CType(34, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LabelWannaGoAgain.Font = New System.Drawing.Font("OCR A Extended", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelWannaGoAgain.ForeColor = System.Drawing.Color.Red
        Me.LabelWannaGoAgain.Location = New System.Drawing.Point(236, 346)
        Me.LabelWannaGoAgain.Name = "LabelWannaGoAgain"
        Me.LabelWannaGoAgain.Size = New System.Drawing.Size(251, 20)
        Me.LabelWannaGoAgain.TabIndex = 12
        Me.LabelWannaGoAgain.Text = "Press ""CLEAR"" to reset"
        '
        'LabelKeysActive
        '
        Me.LabelKeysActive.AutoSize = True
        Me.LabelKeysActive.BackColor = System.Drawing.Color.FromArgb(CType(CType(34, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LabelKeysActive.Font = New System.Drawing.Font("OCR A Extended", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelKeysActive.ForeColor = System.Drawing.Color.Red
        Me.LabelKeysActive.Location = New System.Drawing.Point(236, 311)
        Me.LabelKeysActive.Name = "LabelKeysActive"
        Me.LabelKeysActive.Size = New System.Drawing.Size(306, 20)
        Me.LabelKeysActive.TabIndex = 13
        Me.LabelKeysActive.Text = "TAB, ESC, ENTER keys active"
        '
        'FormSalesTaxCalc
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Olive
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.CancelButton = Me.ButtonClear
        Me.ClientSize = New System.Drawing.Size(937, 616)
        Me.Controls.Add(Me.LabelKeysActive)
        Me.Controls.Add(Me.LabelWannaGoAgain)
        Me.Controls.Add(Me.TextBoxItemListPrice)
        Me.Controls.Add(Me.ButtonExit)
        Me.Controls.Add(Me.ButtonClear)
        Me.Controls.Add(Me.ButtonCalculate)
        Me.Controls.Add(Me.LabelStoreName)
        Me.Controls.Add(Me.LabelTotal)
        Me.Controls.Add(Me.TextBoxTotal)
        Me.Controls.Add(Me.LabelTax)
        Me.Controls.Add(Me.TextBoxTax)
        Me.Controls.Add(Me.LabelItemPrice)
        Me.Controls.Add(Me.LabelItemName)
        Me.Controls.Add(Me.TextBoxItemName)
        Me.Controls.Add(Me.LabelSalesTaxCalc)
        Me.Controls.Add(Me.PictureBoxLogo)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "FormSalesTaxCalc"
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.Text = "Sales Tax Calculator"
        CType(Me.PictureBoxLogo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents PictureBoxLogo As System.Windows.Forms.PictureBox
    Friend WithEvents LabelSalesTaxCalc As System.Windows.Forms.Label
    Friend WithEvents TextBoxItemName As System.Windows.Forms.TextBox
    Friend WithEvents LabelItemName As System.Windows.Forms.Label
    Friend WithEvents LabelItemPrice As System.Windows.Forms.Label
    Friend WithEvents LabelTax As System.Windows.Forms.Label
    Friend WithEvents TextBoxTax As System.Windows.Forms.TextBox
    Friend WithEvents LabelTotal As System.Windows.Forms.Label
    Friend WithEvents TextBoxTotal As System.Windows.Forms.TextBox
    Friend WithEvents LabelStoreName As System.Windows.Forms.Label
    Friend WithEvents ButtonCalculate As System.Windows.Forms.Button
    Friend WithEvents ButtonClear As System.Windows.Forms.Button
    Friend WithEvents ButtonExit As System.Windows.Forms.Button
    Friend WithEvents TextBoxItemListPrice As System.Windows.Forms.TextBox
    Friend WithEvents LabelWannaGoAgain As System.Windows.Forms.Label
    Friend WithEvents LabelKeysActive As System.Windows.Forms.Label

End Class
