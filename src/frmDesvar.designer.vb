<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmDesvar
    Inherits System.Windows.Forms.Form

    'Form esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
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

    'Richiesto da Progettazione Windows Form
    Private components As System.ComponentModel.IContainer

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim grdDesVar_DesignTimeLayout As Janus.Windows.GridEX.GridEXLayout = New Janus.Windows.GridEX.GridEXLayout
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmDesvar))
        Me.cmdSalva = New Janus.Windows.EditControls.UIButton
        Me.cmdEsci = New Janus.Windows.EditControls.UIButton
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel
        Me.grdDesVar = New Janus.Windows.GridEX.GridEX
        Me.DesVarBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DBPreventiviPrivirioDataSet = New PreventiviQuanoren.DBPreventiviPrivirioDataSet
        Me.DesVarTableAdapter = New PreventiviQuanoren.DBPreventiviPrivirioDataSetTableAdapters.DesVarTableAdapter
        Me.TableAdapterManager = New PreventiviQuanoren.DBPreventiviPrivirioDataSetTableAdapters.TableAdapterManager
        Me.TableLayoutPanel1.SuspendLayout()
        CType(Me.grdDesVar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DesVarBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DBPreventiviPrivirioDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'cmdSalva
        '
        Me.cmdSalva.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.cmdSalva.Location = New System.Drawing.Point(635, 546)
        Me.cmdSalva.Name = "cmdSalva"
        Me.cmdSalva.Size = New System.Drawing.Size(74, 24)
        Me.cmdSalva.TabIndex = 4
        Me.cmdSalva.Text = "Salva"
        '
        'cmdEsci
        '
        Me.cmdEsci.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.cmdEsci.Location = New System.Drawing.Point(715, 546)
        Me.cmdEsci.Name = "cmdEsci"
        Me.cmdEsci.Size = New System.Drawing.Size(74, 24)
        Me.cmdEsci.TabIndex = 3
        Me.cmdEsci.Text = "Esci"
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.BackColor = System.Drawing.SystemColors.ControlDark
        Me.TableLayoutPanel1.ColumnCount = 3
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 80.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 80.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.cmdSalva, 1, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.cmdEsci, 2, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.grdDesVar, 0, 2)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 4
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(792, 573)
        Me.TableLayoutPanel1.TabIndex = 2
        '
        'grdDesVar
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.grdDesVar, 3)
        Me.grdDesVar.DataSource = Me.DesVarBindingSource
        grdDesVar_DesignTimeLayout.LayoutString = resources.GetString("grdDesVar_DesignTimeLayout.LayoutString")
        Me.grdDesVar.DesignTimeLayout = grdDesVar_DesignTimeLayout
        Me.grdDesVar.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grdDesVar.Location = New System.Drawing.Point(3, 3)
        Me.grdDesVar.Name = "grdDesVar"
        Me.grdDesVar.Size = New System.Drawing.Size(786, 537)
        Me.grdDesVar.TabIndex = 7
        '
        'DesVarBindingSource
        '
        Me.DesVarBindingSource.DataMember = "DesVar"
        Me.DesVarBindingSource.DataSource = Me.DBPreventiviPrivirioDataSet
        '
        'DBPreventiviPrivirioDataSet
        '
        Me.DBPreventiviPrivirioDataSet.DataSetName = "DBPreventiviPrivirioDataSet"
        Me.DBPreventiviPrivirioDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'DesVarTableAdapter
        '
        Me.DesVarTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.ClientiTableAdapter = Nothing
        Me.TableAdapterManager.cpgTableAdapter = Nothing
        Me.TableAdapterManager.cptTableAdapter = Nothing
        Me.TableAdapterManager.DesVarTableAdapter = Me.DesVarTableAdapter
        Me.TableAdapterManager.FormatoFileTableAdapter = Nothing
        Me.TableAdapterManager.LingueTableAdapter = Nothing
        Me.TableAdapterManager.MaterialeFornitoTableAdapter = Nothing
        Me.TableAdapterManager.NumeroCopieTableAdapter = Nothing
        Me.TableAdapterManager.OperatoriTableAdapter = Nothing
        Me.TableAdapterManager.ppgTableAdapter = Nothing
        Me.TableAdapterManager.Preventivi_localeTableAdapter = Nothing
        Me.TableAdapterManager.RighePreventivoTableAdapter = Nothing
        Me.TableAdapterManager.SupportoFinaleDocumentoTableAdapter = Nothing
        Me.TableAdapterManager.TipoDocumentoTableAdapter = Nothing
        Me.TableAdapterManager.TipoOreTableAdapter = Nothing
        Me.TableAdapterManager.TipoServizioTableAdapter = Nothing
        Me.TableAdapterManager.TraduzioniTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = PreventiviQuanoren.DBPreventiviPrivirioDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'frmDesvar
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(792, 573)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmDesvar"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Gestione descrizioni"
        Me.TableLayoutPanel1.ResumeLayout(False)
        CType(Me.grdDesVar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DesVarBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DBPreventiviPrivirioDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents cmdEsci As Janus.Windows.EditControls.UIButton
    Friend WithEvents cmdSalva As Janus.Windows.EditControls.UIButton
    Friend WithEvents grdDesVar As Janus.Windows.GridEX.GridEX
    Friend WithEvents DBPreventiviPrivirioDataSet As PreventiviQuanoren.DBPreventiviPrivirioDataSet
    Friend WithEvents DesVarBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DesVarTableAdapter As PreventiviQuanoren.DBPreventiviPrivirioDataSetTableAdapters.DesVarTableAdapter
    Friend WithEvents TableAdapterManager As PreventiviQuanoren.DBPreventiviPrivirioDataSetTableAdapters.TableAdapterManager
End Class
