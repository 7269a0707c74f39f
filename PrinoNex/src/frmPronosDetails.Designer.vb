<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmPronosDetails
    Inherits System.Windows.Forms.Form

    'Form remplace la méthode Dispose pour nettoyer la liste des composants.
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

    'Requise par le Concepteur Windows Form
    Private components As System.ComponentModel.IContainer

    'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    'Elle peut être modifiée à l'aide du Concepteur Windows Form.  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmPronosDetails))
        Me.dgvTitles = New System.Windows.Forms.DataGridView
        Me.colDNBOwn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.dgvPronosDetails = New System.Windows.Forms.DataGridView
        Me.lblMatch = New System.Windows.Forms.Label
        Me.lblHour = New System.Windows.Forms.Label
        Me.lblLine = New System.Windows.Forms.Label
        Me.pcbFlag = New System.Windows.Forms.PictureBox
        Me.lblBookmakers = New System.Windows.Forms.Label
        Me.col1 = New System.Windows.Forms.DataGridViewLinkColumn
        Me.col2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.col3 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.col4 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.col5 = New System.Windows.Forms.DataGridViewTextBoxColumn
        CType(Me.dgvTitles, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvPronosDetails, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pcbFlag, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'dgvTitles
        '
        Me.dgvTitles.AllowUserToAddRows = False
        Me.dgvTitles.AllowUserToDeleteRows = False
        Me.dgvTitles.AllowUserToResizeColumns = False
        Me.dgvTitles.AllowUserToResizeRows = False
        Me.dgvTitles.BackgroundColor = System.Drawing.SystemColors.ControlLightLight
        Me.dgvTitles.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.None
        Me.dgvTitles.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.Sunken
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.RoyalBlue
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.ControlLightLight
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        Me.dgvTitles.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.dgvTitles.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.dgvTitles.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.colDNBOwn})
        Me.dgvTitles.EnableHeadersVisualStyles = False
        Me.dgvTitles.Location = New System.Drawing.Point(27, 55)
        Me.dgvTitles.MultiSelect = False
        Me.dgvTitles.Name = "dgvTitles"
        Me.dgvTitles.ReadOnly = True
        Me.dgvTitles.RowHeadersVisible = False
        Me.dgvTitles.Size = New System.Drawing.Size(583, 26)
        Me.dgvTitles.TabIndex = 5
        Me.dgvTitles.TabStop = False
        '
        'colDNBOwn
        '
        Me.colDNBOwn.HeaderText = "DNB Own"
        Me.colDNBOwn.Name = "colDNBOwn"
        Me.colDNBOwn.ReadOnly = True
        Me.colDNBOwn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.colDNBOwn.ToolTipText = "Draw No Bet Own"
        Me.colDNBOwn.Width = 581
        '
        'dgvPronosDetails
        '
        Me.dgvPronosDetails.AllowUserToAddRows = False
        Me.dgvPronosDetails.AllowUserToDeleteRows = False
        Me.dgvPronosDetails.AllowUserToResizeColumns = False
        Me.dgvPronosDetails.AllowUserToResizeRows = False
        Me.dgvPronosDetails.BackgroundColor = System.Drawing.SystemColors.ControlLightLight
        Me.dgvPronosDetails.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.None
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle5.BackColor = System.Drawing.SystemColors.ControlLight
        DataGridViewCellStyle5.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle5.ForeColor = System.Drawing.SystemColors.ControlLightLight
        DataGridViewCellStyle5.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle5.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle5.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgvPronosDetails.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle5
        Me.dgvPronosDetails.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.dgvPronosDetails.ColumnHeadersVisible = False
        Me.dgvPronosDetails.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.col1, Me.col2, Me.col3, Me.col4, Me.col5})
        Me.dgvPronosDetails.EnableHeadersVisualStyles = False
        Me.dgvPronosDetails.Location = New System.Drawing.Point(27, 80)
        Me.dgvPronosDetails.MultiSelect = False
        Me.dgvPronosDetails.Name = "dgvPronosDetails"
        Me.dgvPronosDetails.ReadOnly = True
        Me.dgvPronosDetails.RowHeadersVisible = False
        Me.dgvPronosDetails.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.dgvPronosDetails.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.dgvPronosDetails.Size = New System.Drawing.Size(583, 82)
        Me.dgvPronosDetails.TabIndex = 11
        Me.dgvPronosDetails.TabStop = False
        '
        'lblMatch
        '
        Me.lblMatch.AutoSize = True
        Me.lblMatch.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMatch.ForeColor = System.Drawing.Color.DarkRed
        Me.lblMatch.Location = New System.Drawing.Point(56, 27)
        Me.lblMatch.Name = "lblMatch"
        Me.lblMatch.Size = New System.Drawing.Size(39, 13)
        Me.lblMatch.TabIndex = 13
        Me.lblMatch.Text = "Label1"
        '
        'lblHour
        '
        Me.lblHour.AutoSize = True
        Me.lblHour.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHour.ForeColor = System.Drawing.Color.DarkRed
        Me.lblHour.Location = New System.Drawing.Point(546, 27)
        Me.lblHour.Name = "lblHour"
        Me.lblHour.Size = New System.Drawing.Size(39, 13)
        Me.lblHour.TabIndex = 14
        Me.lblHour.Text = "Label1"
        Me.lblHour.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblLine
        '
        Me.lblLine.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblLine.Location = New System.Drawing.Point(91, 34)
        Me.lblLine.Name = "lblLine"
        Me.lblLine.Size = New System.Drawing.Size(438, 1)
        Me.lblLine.TabIndex = 15
        Me.lblLine.Text = "Label1"
        '
        'pcbFlag
        '
        Me.pcbFlag.Location = New System.Drawing.Point(27, 21)
        Me.pcbFlag.Name = "pcbFlag"
        Me.pcbFlag.Size = New System.Drawing.Size(25, 25)
        Me.pcbFlag.TabIndex = 12
        Me.pcbFlag.TabStop = False
        '
        'lblBookmakers
        '
        Me.lblBookmakers.Location = New System.Drawing.Point(270, 83)
        Me.lblBookmakers.Name = "lblBookmakers"
        Me.lblBookmakers.Size = New System.Drawing.Size(100, 23)
        Me.lblBookmakers.TabIndex = 18
        Me.lblBookmakers.Text = "Bookmakers"
        '
        'col1
        '
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.col1.DefaultCellStyle = DataGridViewCellStyle2
        Me.col1.HeaderText = ""
        Me.col1.LinkColor = System.Drawing.Color.DarkRed
        Me.col1.Name = "col1"
        Me.col1.ReadOnly = True
        Me.col1.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.col1.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.col1.Width = 30
        '
        'col2
        '
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.col2.DefaultCellStyle = DataGridViewCellStyle3
        Me.col2.HeaderText = ""
        Me.col2.Name = "col2"
        Me.col2.ReadOnly = True
        Me.col2.Width = 30
        '
        'col3
        '
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.col3.DefaultCellStyle = DataGridViewCellStyle4
        Me.col3.HeaderText = ""
        Me.col3.MinimumWidth = 2
        Me.col3.Name = "col3"
        Me.col3.ReadOnly = True
        Me.col3.Width = 2
        '
        'col4
        '
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.col4.DefaultCellStyle = DataGridViewCellStyle6
        Me.col4.HeaderText = ""
        Me.col4.Name = "col4"
        Me.col4.ReadOnly = True
        Me.col4.Width = 30
        '
        'col5
        '
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.col5.DefaultCellStyle = DataGridViewCellStyle7
        Me.col5.HeaderText = ""
        Me.col5.Name = "col5"
        Me.col5.ReadOnly = True
        Me.col5.Width = 30
        '
        'frmPronosDetails
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(641, 189)
        Me.Controls.Add(Me.lblBookmakers)
        Me.Controls.Add(Me.lblHour)
        Me.Controls.Add(Me.lblMatch)
        Me.Controls.Add(Me.pcbFlag)
        Me.Controls.Add(Me.dgvTitles)
        Me.Controls.Add(Me.lblLine)
        Me.Controls.Add(Me.dgvPronosDetails)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmPronosDetails"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "PrinoNex.com V°2"
        CType(Me.dgvTitles, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvPronosDetails, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pcbFlag, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents dgvTitles As System.Windows.Forms.DataGridView
    Friend WithEvents dgvPronosDetails As System.Windows.Forms.DataGridView
    Friend WithEvents pcbFlag As System.Windows.Forms.PictureBox
    Friend WithEvents lblMatch As System.Windows.Forms.Label
    Friend WithEvents lblHour As System.Windows.Forms.Label
    Friend WithEvents lblLine As System.Windows.Forms.Label
    Friend WithEvents colDNBOwn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents lblBookmakers As System.Windows.Forms.Label
    Friend WithEvents col1 As System.Windows.Forms.DataGridViewLinkColumn
    Friend WithEvents col2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents col3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents col4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents col5 As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
