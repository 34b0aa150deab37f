<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMagicStove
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
        Me.components = New System.ComponentModel.Container()
        Me.dgvMagicStove = New System.Windows.Forms.DataGridView()
        Me.colIngredientName = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colIngredientAmount = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.cbxIngredients = New System.Windows.Forms.ComboBox()
        Me.txtAmount = New System.Windows.Forms.TextBox()
        Me.lblAmount = New System.Windows.Forms.Label()
        Me.btnAdd = New System.Windows.Forms.Button()
        Me.gbxStove = New System.Windows.Forms.GroupBox()
        Me.gbxCookedMeals = New System.Windows.Forms.GroupBox()
        Me.dgvCookedMeals = New System.Windows.Forms.DataGridView()
        Me.errorProvider = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.bndMeals = New System.Windows.Forms.BindingSource(Me.components)
        Me.colMealName = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colMealCalories = New System.Windows.Forms.DataGridViewTextBoxColumn()
        CType(Me.dgvMagicStove, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbxStove.SuspendLayout()
        Me.gbxCookedMeals.SuspendLayout()
        CType(Me.dgvCookedMeals, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.errorProvider, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bndMeals, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'dgvMagicStove
        '
        Me.dgvMagicStove.AllowUserToAddRows = False
        Me.dgvMagicStove.AllowUserToDeleteRows = False
        Me.dgvMagicStove.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvMagicStove.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.colIngredientName, Me.colIngredientAmount})
        Me.dgvMagicStove.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgvMagicStove.Location = New System.Drawing.Point(3, 16)
        Me.dgvMagicStove.Name = "dgvMagicStove"
        Me.dgvMagicStove.ReadOnly = True
        Me.dgvMagicStove.Size = New System.Drawing.Size(483, 225)
        Me.dgvMagicStove.TabIndex = 0
        '
        'colIngredientName
        '
        Me.colIngredientName.HeaderText = "Ingredient"
        Me.colIngredientName.Name = "colIngredientName"
        Me.colIngredientName.ReadOnly = True
        Me.colIngredientName.Width = 250
        '
        'colIngredientAmount
        '
        Me.colIngredientAmount.HeaderText = "Amount"
        Me.colIngredientAmount.Name = "colIngredientAmount"
        Me.colIngredientAmount.ReadOnly = True
        '
        'cbxIngredients
        '
        Me.cbxIngredients.FormattingEnabled = True
        Me.cbxIngredients.Location = New System.Drawing.Point(12, 12)
        Me.cbxIngredients.Name = "cbxIngredients"
        Me.cbxIngredients.Size = New System.Drawing.Size(149, 21)
        Me.cbxIngredients.TabIndex = 1
        '
        'txtAmount
        '
        Me.txtAmount.Location = New System.Drawing.Point(61, 39)
        Me.txtAmount.Name = "txtAmount"
        Me.txtAmount.Size = New System.Drawing.Size(100, 20)
        Me.txtAmount.TabIndex = 2
        '
        'lblAmount
        '
        Me.lblAmount.AutoSize = True
        Me.lblAmount.Location = New System.Drawing.Point(9, 42)
        Me.lblAmount.Name = "lblAmount"
        Me.lblAmount.Size = New System.Drawing.Size(46, 13)
        Me.lblAmount.TabIndex = 3
        Me.lblAmount.Text = "&Amount:"
        '
        'btnAdd
        '
        Me.btnAdd.Location = New System.Drawing.Point(12, 65)
        Me.btnAdd.Name = "btnAdd"
        Me.btnAdd.Size = New System.Drawing.Size(75, 23)
        Me.btnAdd.TabIndex = 4
        Me.btnAdd.Text = "Add"
        Me.btnAdd.UseVisualStyleBackColor = True
        '
        'gbxStove
        '
        Me.gbxStove.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gbxStove.Controls.Add(Me.dgvMagicStove)
        Me.gbxStove.Location = New System.Drawing.Point(12, 94)
        Me.gbxStove.Name = "gbxStove"
        Me.gbxStove.Size = New System.Drawing.Size(489, 244)
        Me.gbxStove.TabIndex = 5
        Me.gbxStove.TabStop = False
        Me.gbxStove.Text = "Magic stove"
        '
        'gbxCookedMeals
        '
        Me.gbxCookedMeals.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gbxCookedMeals.Controls.Add(Me.dgvCookedMeals)
        Me.gbxCookedMeals.Location = New System.Drawing.Point(15, 344)
        Me.gbxCookedMeals.Name = "gbxCookedMeals"
        Me.gbxCookedMeals.Size = New System.Drawing.Size(486, 211)
        Me.gbxCookedMeals.TabIndex = 6
        Me.gbxCookedMeals.TabStop = False
        Me.gbxCookedMeals.Text = "Cooked meals"
        '
        'dgvCookedMeals
        '
        Me.dgvCookedMeals.AllowUserToAddRows = False
        Me.dgvCookedMeals.AllowUserToDeleteRows = False
        Me.dgvCookedMeals.AutoGenerateColumns = False
        Me.dgvCookedMeals.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvCookedMeals.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.colMealName, Me.colMealCalories})
        Me.dgvCookedMeals.DataSource = Me.bndMeals
        Me.dgvCookedMeals.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgvCookedMeals.Location = New System.Drawing.Point(3, 16)
        Me.dgvCookedMeals.Name = "dgvCookedMeals"
        Me.dgvCookedMeals.ReadOnly = True
        Me.dgvCookedMeals.Size = New System.Drawing.Size(480, 192)
        Me.dgvCookedMeals.TabIndex = 0
        '
        'errorProvider
        '
        Me.errorProvider.ContainerControl = Me
        '
        'bndMeals
        '
        Me.bndMeals.DataSource = GetType(MagicStove.IMeal)
        '
        'colMealName
        '
        Me.colMealName.DataPropertyName = "Name"
        Me.colMealName.HeaderText = "Name"
        Me.colMealName.Name = "colMealName"
        Me.colMealName.ReadOnly = True
        Me.colMealName.Width = 250
        '
        'colMealCalories
        '
        Me.colMealCalories.DataPropertyName = "Calories"
        Me.colMealCalories.HeaderText = "Calories"
        Me.colMealCalories.Name = "colMealCalories"
        Me.colMealCalories.ReadOnly = True
        '
        'frmMagicStove
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(513, 567)
        Me.Controls.Add(Me.gbxCookedMeals)
        Me.Controls.Add(Me.gbxStove)
        Me.Controls.Add(Me.btnAdd)
        Me.Controls.Add(Me.lblAmount)
        Me.Controls.Add(Me.txtAmount)
        Me.Controls.Add(Me.cbxIngredients)
        Me.MinimumSize = New System.Drawing.Size(465, 446)
        Me.Name = "frmMagicStove"
        Me.Text = "Magic Stove"
        CType(Me.dgvMagicStove, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gbxStove.ResumeLayout(False)
        Me.gbxCookedMeals.ResumeLayout(False)
        CType(Me.dgvCookedMeals, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.errorProvider, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bndMeals, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents dgvMagicStove As System.Windows.Forms.DataGridView
    Friend WithEvents colIngredientName As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colIngredientAmount As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents cbxIngredients As System.Windows.Forms.ComboBox
    Friend WithEvents txtAmount As System.Windows.Forms.TextBox
    Friend WithEvents lblAmount As System.Windows.Forms.Label
    Friend WithEvents btnAdd As System.Windows.Forms.Button
    Friend WithEvents gbxStove As System.Windows.Forms.GroupBox
    Friend WithEvents gbxCookedMeals As System.Windows.Forms.GroupBox
    Friend WithEvents dgvCookedMeals As System.Windows.Forms.DataGridView
    Friend WithEvents errorProvider As System.Windows.Forms.ErrorProvider
    Friend WithEvents bndMeals As System.Windows.Forms.BindingSource
    Friend WithEvents colMealName As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colMealCalories As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
