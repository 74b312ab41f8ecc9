<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmAvailableFixationTools
    Inherits System.Windows.Forms.Form

    'Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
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

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.DgvFixationTools = New System.Windows.Forms.DataGridView()
        Me.ColName = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BsFixationTools = New System.Windows.Forms.BindingSource(Me.components)
        Me.BtnTakeFixationTool = New System.Windows.Forms.Button()
        CType(Me.DgvFixationTools, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BsFixationTools, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DgvFixationTools
        '
        Me.DgvFixationTools.AllowUserToAddRows = False
        Me.DgvFixationTools.AllowUserToDeleteRows = False
        Me.DgvFixationTools.AllowUserToResizeRows = False
        Me.DgvFixationTools.AutoGenerateColumns = False
        Me.DgvFixationTools.BackgroundColor = System.Drawing.Color.White
        Me.DgvFixationTools.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ColName})
        Me.DgvFixationTools.DataSource = Me.BsFixationTools
        Me.DgvFixationTools.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DgvFixationTools.MultiSelect = False
        Me.DgvFixationTools.Name = "DgvFixationTools"
        Me.DgvFixationTools.ReadOnly = True
        Me.DgvFixationTools.RowHeadersVisible = False
        Me.DgvFixationTools.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DgvFixationTools.TabIndex = 0
        '
        'ColName
        '
        Me.ColName.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.ColName.DataPropertyName = "Name"
        Me.ColName.HeaderText = "Name"
        Me.ColName.Name = "ColName"
        Me.ColName.ReadOnly = True
        '
        'BsFixationTools
        '
        Me.BsFixationTools.DataSource = GetType(CalculationLibrary.IFixationTool)
        '
        'BtnTakeFixationTool
        '
        Me.BtnTakeFixationTool.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.BtnTakeFixationTool.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.BtnTakeFixationTool.Name = "BtnTakeFixationTool"
        Me.BtnTakeFixationTool.Size = New System.Drawing.Size(294, 30)
        Me.BtnTakeFixationTool.TabIndex = 1
        Me.BtnTakeFixationTool.Text = "Übernehmen"
        Me.BtnTakeFixationTool.UseVisualStyleBackColor = True
        '
        'FrmAvailableFixationTools
        '
        Me.AcceptButton = Me.BtnTakeFixationTool
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(294, 263)
        Me.Controls.Add(Me.DgvFixationTools)
        Me.Controls.Add(Me.BtnTakeFixationTool)
        Me.Name = "FrmAvailableFixationTools"
        Me.Text = "Spannmittel hinzufügen"
        CType(Me.DgvFixationTools, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BsFixationTools, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents DgvFixationTools As DataGridView
    Friend WithEvents ColName As DataGridViewTextBoxColumn
    Friend WithEvents BsFixationTools As BindingSource
    Friend WithEvents BtnTakeFixationTool As Button
End Class
