<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMain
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
        Me.btnAlphabet = New System.Windows.Forms.Button()
        Me.btnCult = New System.Windows.Forms.Button()
        Me.btnOrganisedCult = New System.Windows.Forms.Button()
        Me.btnMagicStove = New System.Windows.Forms.Button()
        Me.lblDictionary = New System.Windows.Forms.Label()
        Me.lblIList = New System.Windows.Forms.Label()
        Me.lblCollection = New System.Windows.Forms.Label()
        Me.lblIEnumerable = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'btnAlphabet
        '
        Me.btnAlphabet.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAlphabet.Location = New System.Drawing.Point(12, 12)
        Me.btnAlphabet.Name = "btnAlphabet"
        Me.btnAlphabet.Size = New System.Drawing.Size(169, 43)
        Me.btnAlphabet.TabIndex = 0
        Me.btnAlphabet.Text = "Alphabet"
        Me.btnAlphabet.UseVisualStyleBackColor = True
        '
        'btnCult
        '
        Me.btnCult.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCult.Location = New System.Drawing.Point(12, 61)
        Me.btnCult.Name = "btnCult"
        Me.btnCult.Size = New System.Drawing.Size(169, 43)
        Me.btnCult.TabIndex = 1
        Me.btnCult.Text = "Cult"
        Me.btnCult.UseVisualStyleBackColor = True
        '
        'btnOrganisedCult
        '
        Me.btnOrganisedCult.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnOrganisedCult.Location = New System.Drawing.Point(12, 110)
        Me.btnOrganisedCult.Name = "btnOrganisedCult"
        Me.btnOrganisedCult.Size = New System.Drawing.Size(169, 43)
        Me.btnOrganisedCult.TabIndex = 2
        Me.btnOrganisedCult.Text = "Organised Cult"
        Me.btnOrganisedCult.UseVisualStyleBackColor = True
        '
        'btnMagicStove
        '
        Me.btnMagicStove.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnMagicStove.Location = New System.Drawing.Point(12, 159)
        Me.btnMagicStove.Name = "btnMagicStove"
        Me.btnMagicStove.Size = New System.Drawing.Size(169, 43)
        Me.btnMagicStove.TabIndex = 3
        Me.btnMagicStove.Text = "Magic Stove"
        Me.btnMagicStove.UseVisualStyleBackColor = True
        '
        'lblDictionary
        '
        Me.lblDictionary.AutoSize = True
        Me.lblDictionary.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDictionary.Location = New System.Drawing.Point(187, 173)
        Me.lblDictionary.Name = "lblDictionary"
        Me.lblDictionary.Size = New System.Drawing.Size(246, 17)
        Me.lblDictionary.TabIndex = 11
        Me.lblDictionary.Text = "IDictionary(Of TKey, TValue) Example"
        '
        'lblIList
        '
        Me.lblIList.AutoSize = True
        Me.lblIList.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblIList.Location = New System.Drawing.Point(187, 124)
        Me.lblIList.Name = "lblIList"
        Me.lblIList.Size = New System.Drawing.Size(128, 17)
        Me.lblIList.TabIndex = 10
        Me.lblIList.Text = "IList(Of T) Example"
        '
        'lblCollection
        '
        Me.lblCollection.AutoSize = True
        Me.lblCollection.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCollection.Location = New System.Drawing.Point(187, 75)
        Me.lblCollection.Name = "lblCollection"
        Me.lblCollection.Size = New System.Drawing.Size(167, 17)
        Me.lblCollection.TabIndex = 9
        Me.lblCollection.Text = "ICollection(Of T) Example"
        '
        'lblIEnumerable
        '
        Me.lblIEnumerable.AutoSize = True
        Me.lblIEnumerable.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblIEnumerable.Location = New System.Drawing.Point(187, 26)
        Me.lblIEnumerable.Name = "lblIEnumerable"
        Me.lblIEnumerable.Size = New System.Drawing.Size(182, 17)
        Me.lblIEnumerable.TabIndex = 8
        Me.lblIEnumerable.Text = "IEnumerable(Of T) Example"
        '
        'frmMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(459, 221)
        Me.Controls.Add(Me.lblDictionary)
        Me.Controls.Add(Me.lblIList)
        Me.Controls.Add(Me.lblCollection)
        Me.Controls.Add(Me.lblIEnumerable)
        Me.Controls.Add(Me.btnMagicStove)
        Me.Controls.Add(Me.btnOrganisedCult)
        Me.Controls.Add(Me.btnCult)
        Me.Controls.Add(Me.btnAlphabet)
        Me.MinimumSize = New System.Drawing.Size(475, 259)
        Me.Name = "frmMain"
        Me.Text = "Fun with Collections"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents btnAlphabet As System.Windows.Forms.Button
    Friend WithEvents btnCult As System.Windows.Forms.Button
    Friend WithEvents btnOrganisedCult As System.Windows.Forms.Button
    Friend WithEvents btnMagicStove As System.Windows.Forms.Button
    Private WithEvents lblDictionary As System.Windows.Forms.Label
    Private WithEvents lblIList As System.Windows.Forms.Label
    Private WithEvents lblCollection As System.Windows.Forms.Label
    Private WithEvents lblIEnumerable As System.Windows.Forms.Label

End Class
