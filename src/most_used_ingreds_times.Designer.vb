<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class most_used_ingreds_times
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
        Dim ReportDataSource1 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource
        Me.food_cost_xlDataSet = New BrateVio.food_cost_xlDataSet
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Label1 = New System.Windows.Forms.Label
        Me.Button2 = New System.Windows.Forms.Button
        Me.Button1 = New System.Windows.Forms.Button
        Me.ReportViewer1 = New Microsoft.Reporting.WinForms.ReportViewer
        Me.Panel61 = New System.Windows.Forms.Panel
        Me.Button60 = New System.Windows.Forms.Button
        Me.Button54 = New System.Windows.Forms.Button
        Me.most_used_ings_timesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.most_used_ings_timesTableAdapter = New BrateVio.food_cost_xlDataSetTableAdapters.most_used_ings_timesTableAdapter
        CType(Me.food_cost_xlDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.Panel61.SuspendLayout()
        CType(Me.most_used_ings_timesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'food_cost_xlDataSet
        '
        Me.food_cost_xlDataSet.DataSetName = "food_cost_xlDataSet"
        Me.food_cost_xlDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(140, Byte), Integer), CType(CType(157, Byte), Integer), CType(CType(83, Byte), Integer))
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.Button2)
        Me.Panel1.Controls.Add(Me.Button1)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.ForeColor = System.Drawing.Color.White
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Padding = New System.Windows.Forms.Padding(10)
        Me.Panel1.Size = New System.Drawing.Size(869, 52)
        Me.Panel1.TabIndex = 0
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Trebuchet MS", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label1.Location = New System.Drawing.Point(135, 15)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(286, 24)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "Πιο χρησιμοποιούμενα συστατικά"
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.Transparent
        Me.Button2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button2.Dock = System.Windows.Forms.DockStyle.Right
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button2.ForeColor = System.Drawing.Color.White
        Me.Button2.Location = New System.Drawing.Point(741, 10)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(118, 32)
        Me.Button2.TabIndex = 1
        Me.Button2.Text = "Έξοδος"
        Me.Button2.UseVisualStyleBackColor = False
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.Transparent
        Me.Button1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button1.Dock = System.Windows.Forms.DockStyle.Left
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.ForeColor = System.Drawing.Color.White
        Me.Button1.Location = New System.Drawing.Point(10, 10)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(118, 32)
        Me.Button1.TabIndex = 0
        Me.Button1.Text = "Εκτύπωση"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'ReportViewer1
        '
        Me.ReportViewer1.Dock = System.Windows.Forms.DockStyle.Fill
        ReportDataSource1.Name = "DataSet1"
        ReportDataSource1.Value = Me.most_used_ings_timesBindingSource
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource1)
        Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "BrateVio.most_used_ings_times.rdlc"
        Me.ReportViewer1.Location = New System.Drawing.Point(0, 52)
        Me.ReportViewer1.Name = "ReportViewer1"
        Me.ReportViewer1.Padding = New System.Windows.Forms.Padding(10)
        Me.ReportViewer1.ShowFindControls = False
        Me.ReportViewer1.ShowZoomControl = False
        Me.ReportViewer1.Size = New System.Drawing.Size(869, 458)
        Me.ReportViewer1.TabIndex = 6
        Me.ReportViewer1.ZoomMode = Microsoft.Reporting.WinForms.ZoomMode.PageWidth
        '
        'Panel61
        '
        Me.Panel61.BackColor = System.Drawing.Color.FromArgb(CType(CType(140, Byte), Integer), CType(CType(157, Byte), Integer), CType(CType(83, Byte), Integer))
        Me.Panel61.Controls.Add(Me.Button60)
        Me.Panel61.Controls.Add(Me.Button54)
        Me.Panel61.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel61.Location = New System.Drawing.Point(0, 510)
        Me.Panel61.Name = "Panel61"
        Me.Panel61.Padding = New System.Windows.Forms.Padding(5)
        Me.Panel61.Size = New System.Drawing.Size(869, 36)
        Me.Panel61.TabIndex = 7
        '
        'Button60
        '
        Me.Button60.BackColor = System.Drawing.Color.Transparent
        Me.Button60.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button60.Dock = System.Windows.Forms.DockStyle.Right
        Me.Button60.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button60.ForeColor = System.Drawing.Color.White
        Me.Button60.Location = New System.Drawing.Point(721, 5)
        Me.Button60.Name = "Button60"
        Me.Button60.Size = New System.Drawing.Size(143, 26)
        Me.Button60.TabIndex = 1
        Me.Button60.Text = "Επόμενη Σελίδα"
        Me.Button60.UseVisualStyleBackColor = False
        '
        'Button54
        '
        Me.Button54.BackColor = System.Drawing.Color.Transparent
        Me.Button54.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button54.Dock = System.Windows.Forms.DockStyle.Left
        Me.Button54.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button54.ForeColor = System.Drawing.Color.White
        Me.Button54.Location = New System.Drawing.Point(5, 5)
        Me.Button54.Name = "Button54"
        Me.Button54.Size = New System.Drawing.Size(144, 26)
        Me.Button54.TabIndex = 0
        Me.Button54.Text = "Προηγούμενη Σελίδα"
        Me.Button54.UseVisualStyleBackColor = False
        '
        'most_used_ings_timesBindingSource
        '
        Me.most_used_ings_timesBindingSource.DataMember = "most_used_ings_times"
        Me.most_used_ings_timesBindingSource.DataSource = Me.food_cost_xlDataSet
        '
        'most_used_ings_timesTableAdapter
        '
        Me.most_used_ings_timesTableAdapter.ClearBeforeFill = True
        '
        'most_used_ingreds_times
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(869, 546)
        Me.Controls.Add(Me.ReportViewer1)
        Me.Controls.Add(Me.Panel61)
        Me.Controls.Add(Me.Panel1)
        Me.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Name = "most_used_ingreds_times"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Πιο χρησιμοποιούμενα συστατικά - Αριθμός συνταγών"
        CType(Me.food_cost_xlDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel61.ResumeLayout(False)
        CType(Me.most_used_ings_timesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Private WithEvents ReportViewer1 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents food_cost_xlDataSet As BrateVio.food_cost_xlDataSet
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Panel61 As System.Windows.Forms.Panel
    Friend WithEvents Button60 As System.Windows.Forms.Button
    Friend WithEvents Button54 As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents most_used_ings_timesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents most_used_ings_timesTableAdapter As BrateVio.food_cost_xlDataSetTableAdapters.most_used_ings_timesTableAdapter
End Class
