<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmPrincipale
    Inherits System.Windows.Forms.Form

    'Form esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Richiesto da Progettazione Windows Form
    Private components As System.ComponentModel.IContainer

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla mediante l'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.cmdDescrizioni = New System.Windows.Forms.Button
        Me.cmdCambiaPassword = New System.Windows.Forms.Button
        Me.lblPreventivo = New System.Windows.Forms.Label
        Me.numPreventivo = New System.Windows.Forms.NumericUpDown
        Me.cmdStampa = New System.Windows.Forms.Button
        CType(Me.numPreventivo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'cmdDescrizioni
        '
        Me.cmdDescrizioni.Location = New System.Drawing.Point(23, 20)
        Me.cmdDescrizioni.Name = "cmdDescrizioni"
        Me.cmdDescrizioni.Size = New System.Drawing.Size(160, 23)
        Me.cmdDescrizioni.TabIndex = 0
        Me.cmdDescrizioni.Text = "Gestione descrizioni"
        '
        'cmdCambiaPassword
        '
        Me.cmdCambiaPassword.Location = New System.Drawing.Point(23, 55)
        Me.cmdCambiaPassword.Name = "cmdCambiaPassword"
        Me.cmdCambiaPassword.Size = New System.Drawing.Size(160, 23)
        Me.cmdCambiaPassword.TabIndex = 1
        Me.cmdCambiaPassword.Text = "Cambia password"
        '
        'lblPreventivo
        '
        Me.lblPreventivo.Location = New System.Drawing.Point(23, 90)
        Me.lblPreventivo.Name = "lblPreventivo"
        Me.lblPreventivo.Size = New System.Drawing.Size(80, 23)
        Me.lblPreventivo.TabIndex = 2
        Me.lblPreventivo.Text = "Preventivo n."
        Me.lblPreventivo.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'numPreventivo
        '
        Me.numPreventivo.Location = New System.Drawing.Point(109, 92)
        Me.numPreventivo.Maximum = New Decimal(New Integer() {2147483647, 0, 0, 0})
        Me.numPreventivo.Name = "numPreventivo"
        Me.numPreventivo.Size = New System.Drawing.Size(74, 21)
        Me.numPreventivo.TabIndex = 3
        '
        'cmdStampa
        '
        Me.cmdStampa.Location = New System.Drawing.Point(23, 125)
        Me.cmdStampa.Name = "cmdStampa"
        Me.cmdStampa.Size = New System.Drawing.Size(160, 23)
        Me.cmdStampa.TabIndex = 4
        Me.cmdStampa.Text = "Stampa preventivo"
        '
        'frmPrincipale
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(206, 171)
        Me.Controls.Add(Me.cmdStampa)
        Me.Controls.Add(Me.numPreventivo)
        Me.Controls.Add(Me.lblPreventivo)
        Me.Controls.Add(Me.cmdCambiaPassword)
        Me.Controls.Add(Me.cmdDescrizioni)
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "frmPrincipale"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Preventivi"
        CType(Me.numPreventivo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents cmdDescrizioni As System.Windows.Forms.Button
    Friend WithEvents cmdCambiaPassword As System.Windows.Forms.Button
    Friend WithEvents lblPreventivo As System.Windows.Forms.Label
    Friend WithEvents numPreventivo As System.Windows.Forms.NumericUpDown
    Friend WithEvents cmdStampa As System.Windows.Forms.Button
End Class
