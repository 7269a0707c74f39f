<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmCotesDetails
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

    'Remarque : la procédure suivante est requise par le Concepteur Windows Form
    'Elle peut être modifiée à l'aide du Concepteur Windows Form.  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmCotesDetails))
        Me.dgvTitles = New System.Windows.Forms.DataGridView
        Me.colBest = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.colDNBBooks = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.colDNBOwn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.colDC = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.colDCO = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.colHA = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.colOU = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.dgvCotesDetails = New System.Windows.Forms.DataGridView
        Me.lblMatch = New System.Windows.Forms.Label
        Me.lblHour = New System.Windows.Forms.Label
        Me.lblLine = New System.Windows.Forms.Label
        Me.lblDNBOwn = New System.Windows.Forms.Label
        Me.pcbFlag = New System.Windows.Forms.PictureBox
        Me.lblBookmakers = New System.Windows.Forms.Label
        Me.col1 = New System.Windows.Forms.DataGridViewLinkColumn
        Me.col2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.colImg1 = New System.Windows.Forms.DataGridViewImageColumn
        Me.col3 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.colImg2 = New System.Windows.Forms.DataGridViewImageColumn
        Me.col4 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.colImg3 = New System.Windows.Forms.DataGridViewImageColumn
        Me.col5 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.col6 = New System.Windows.Forms.DataGridViewTextBoxColumn
        CType(Me.dgvTitles, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvCotesDetails, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.dgvTitles.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Sunken]
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.RoyalBlue
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.ControlLightLight
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        Me.dgvTitles.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.dgvTitles.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.dgvTitles.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.colBest, Me.colDNBBooks, Me.colDNBOwn, Me.colDC, Me.colDCO, Me.colHA, Me.colOU})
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
        'colBest
        '
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.colBest.DefaultCellStyle = DataGridViewCellStyle2
        Me.colBest.HeaderText = "Meilleures cotes "
        Me.colBest.Name = "colBest"
        Me.colBest.ReadOnly = True
        Me.colBest.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.colBest.ToolTipText = "Meilleures cotes 1X2"
        Me.colBest.Width = 147
        '
        'colDNBBooks
        '
        Me.colDNBBooks.HeaderText = "Draw No Bet"
        Me.colDNBBooks.Name = "colDNBBooks"
        Me.colDNBBooks.ReadOnly = True
        Me.colDNBBooks.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.colDNBBooks.ToolTipText = "Draw No Bet Marché"
        Me.colDNBBooks.Width = 109
        '
        'colDNBOwn
        '
        Me.colDNBOwn.HeaderText = "DNB Own"
        Me.colDNBOwn.Name = "colDNBOwn"
        Me.colDNBOwn.ReadOnly = True
        Me.colDNBOwn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.colDNBOwn.ToolTipText = "Draw No Bet Own"
        Me.colDNBOwn.Visible = False
        Me.colDNBOwn.Width = 78
        '
        'colDC
        '
        Me.colDC.HeaderText = "Double Chance"
        Me.colDC.Name = "colDC"
        Me.colDC.ReadOnly = True
        Me.colDC.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.colDC.ToolTipText = "Double Chance Marché"
        Me.colDC.Width = 109
        '
        'colDCO
        '
        Me.colDCO.HeaderText = "DC Own"
        Me.colDCO.Name = "colDCO"
        Me.colDCO.ReadOnly = True
        Me.colDCO.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.colDCO.ToolTipText = "Double Chance Own"
        Me.colDCO.Visible = False
        Me.colDCO.Width = 91
        '
        'colHA
        '
        Me.colHA.HeaderText = "Handicap Asian"
        Me.colHA.Name = "colHA"
        Me.colHA.ReadOnly = True
        Me.colHA.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.colHA.ToolTipText = "Handicap Asian"
        Me.colHA.Width = 107
        '
        'colOU
        '
        Me.colOU.HeaderText = "Buts"
        Me.colOU.Name = "colOU"
        Me.colOU.ReadOnly = True
        Me.colOU.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.colOU.ToolTipText = "OverUnder"
        Me.colOU.Width = 108
        '
        'dgvCotesDetails
        '
        Me.dgvCotesDetails.AllowUserToAddRows = False
        Me.dgvCotesDetails.AllowUserToDeleteRows = False
        Me.dgvCotesDetails.AllowUserToResizeColumns = False
        Me.dgvCotesDetails.AllowUserToResizeRows = False
        Me.dgvCotesDetails.BackgroundColor = System.Drawing.SystemColors.ControlLightLight
        Me.dgvCotesDetails.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.None
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.ControlLight
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.ControlLightLight
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgvCotesDetails.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle3
        Me.dgvCotesDetails.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.dgvCotesDetails.ColumnHeadersVisible = False
        Me.dgvCotesDetails.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.col1, Me.col2, Me.colImg1, Me.col3, Me.colImg2, Me.col4, Me.colImg3, Me.col5, Me.col6})
        Me.dgvCotesDetails.EnableHeadersVisualStyles = False
        Me.dgvCotesDetails.Location = New System.Drawing.Point(27, 80)
        Me.dgvCotesDetails.MultiSelect = False
        Me.dgvCotesDetails.Name = "dgvCotesDetails"
        Me.dgvCotesDetails.ReadOnly = True
        Me.dgvCotesDetails.RowHeadersVisible = False
        Me.dgvCotesDetails.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.dgvCotesDetails.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.dgvCotesDetails.Size = New System.Drawing.Size(583, 82)
        Me.dgvCotesDetails.StandardTab = True
        Me.dgvCotesDetails.TabIndex = 11
        Me.dgvCotesDetails.TabStop = False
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
        'lblDNBOwn
        '
        Me.lblDNBOwn.AutoSize = True
        Me.lblDNBOwn.Location = New System.Drawing.Point(25, 170)
        Me.lblDNBOwn.Name = "lblDNBOwn"
        Me.lblDNBOwn.Size = New System.Drawing.Size(413, 13)
        Me.lblDNBOwn.TabIndex = 16
        Me.lblDNBOwn.Text = "Selon votre choix: Domicile ou Extérieur gagnants. Le résultat nul (X) est à remb" & _
            "ourser."
        Me.lblDNBOwn.Visible = False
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
        Me.lblBookmakers.Location = New System.Drawing.Point(328, 18)
        Me.lblBookmakers.Name = "lblBookmakers"
        Me.lblBookmakers.Size = New System.Drawing.Size(100, 23)
        Me.lblBookmakers.TabIndex = 17
        Me.lblBookmakers.Text = "Bookmakers"
        '
        'col1
        '
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.col1.DefaultCellStyle = DataGridViewCellStyle4
        Me.col1.HeaderText = ""
        Me.col1.LinkColor = System.Drawing.Color.DarkRed
        Me.col1.Name = "col1"
        Me.col1.ReadOnly = True
        Me.col1.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.col1.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.col1.Width = 30
        '
        'col2
        '
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.col2.DefaultCellStyle = DataGridViewCellStyle5
        Me.col2.HeaderText = ""
        Me.col2.Name = "col2"
        Me.col2.ReadOnly = True
        Me.col2.Width = 30
        '
        'colImg1
        '
        Me.colImg1.HeaderText = ""
        Me.colImg1.Name = "colImg1"
        Me.colImg1.ReadOnly = True
        Me.colImg1.Width = 8
        '
        'col3
        '
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.col3.DefaultCellStyle = DataGridViewCellStyle6
        Me.col3.HeaderText = ""
        Me.col3.MinimumWidth = 2
        Me.col3.Name = "col3"
        Me.col3.ReadOnly = True
        Me.col3.Width = 2
        '
        'colImg2
        '
        Me.colImg2.HeaderText = ""
        Me.colImg2.Name = "colImg2"
        Me.colImg2.ReadOnly = True
        Me.colImg2.Width = 8
        '
        'col4
        '
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.col4.DefaultCellStyle = DataGridViewCellStyle7
        Me.col4.HeaderText = ""
        Me.col4.Name = "col4"
        Me.col4.ReadOnly = True
        Me.col4.Width = 30
        '
        'colImg3
        '
        Me.colImg3.HeaderText = ""
        Me.colImg3.Name = "colImg3"
        Me.colImg3.ReadOnly = True
        Me.colImg3.Width = 8
        '
        'col5
        '
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.col5.DefaultCellStyle = DataGridViewCellStyle8
        Me.col5.HeaderText = ""
        Me.col5.Name = "col5"
        Me.col5.ReadOnly = True
        Me.col5.Width = 30
        '
        'col6
        '
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.col6.DefaultCellStyle = DataGridViewCellStyle9
        Me.col6.HeaderText = ""
        Me.col6.Name = "col6"
        Me.col6.ReadOnly = True
        '
        'frmCotesDetails
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.ClientSize = New System.Drawing.Size(641, 191)
        Me.Controls.Add(Me.lblBookmakers)
        Me.Controls.Add(Me.lblDNBOwn)
        Me.Controls.Add(Me.lblHour)
        Me.Controls.Add(Me.lblMatch)
        Me.Controls.Add(Me.pcbFlag)
        Me.Controls.Add(Me.dgvTitles)
        Me.Controls.Add(Me.lblLine)
        Me.Controls.Add(Me.dgvCotesDetails)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmCotesDetails"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "PrinoNex.com V°2"
        CType(Me.dgvTitles, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvCotesDetails, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pcbFlag, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents dgvTitles As System.Windows.Forms.DataGridView
    Friend WithEvents dgvCotesDetails As System.Windows.Forms.DataGridView
    Friend WithEvents pcbFlag As System.Windows.Forms.PictureBox
    Friend WithEvents lblMatch As System.Windows.Forms.Label
    Friend WithEvents lblHour As System.Windows.Forms.Label
    Friend WithEvents lblLine As System.Windows.Forms.Label
    Friend WithEvents lblDNBOwn As System.Windows.Forms.Label
    Friend WithEvents colBest As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colDNBBooks As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colDNBOwn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colDC As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colDCO As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colHA As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colOU As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents lblBookmakers As System.Windows.Forms.Label
    Friend WithEvents col1 As System.Windows.Forms.DataGridViewLinkColumn
    Friend WithEvents col2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colImg1 As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents col3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colImg2 As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents col4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colImg3 As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents col5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents col6 As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
