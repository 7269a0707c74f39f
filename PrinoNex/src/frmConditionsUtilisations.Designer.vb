<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmConditionsUtilisations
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmConditionsUtilisations))
        Me.btnFermer = New System.Windows.Forms.Button
        Me.rtbCU = New System.Windows.Forms.RichTextBox
        Me.SuspendLayout()
        '
        'btnFermer
        '
        Me.btnFermer.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnFermer.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btnFermer.Image = Global.PrinoNex.My.Resources.Resources.cancel
        Me.btnFermer.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnFermer.Location = New System.Drawing.Point(664, 643)
        Me.btnFermer.Name = "btnFermer"
        Me.btnFermer.Size = New System.Drawing.Size(96, 32)
        Me.btnFermer.TabIndex = 9
        Me.btnFermer.Text = " Fermer"
        Me.btnFermer.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnFermer.UseVisualStyleBackColor = False
        '
        'rtbCU
        '
        Me.rtbCU.Location = New System.Drawing.Point(12, 12)
        Me.rtbCU.MaxLength = 0
        Me.rtbCU.Name = "rtbCU"
        Me.rtbCU.ReadOnly = True
        Me.rtbCU.Size = New System.Drawing.Size(748, 625)
        Me.rtbCU.TabIndex = 10
        Me.rtbCU.Text = ""
        '
        'frmConditionsUtilisations
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.ClientSize = New System.Drawing.Size(772, 687)
        Me.Controls.Add(Me.rtbCU)
        Me.Controls.Add(Me.btnFermer)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "frmConditionsUtilisations"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "PrinoNex.com V°2"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents btnFermer As System.Windows.Forms.Button
    Friend WithEvents rtbCU As System.Windows.Forms.RichTextBox
End Class
