<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class FormBackup
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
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
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.TextBoxTekst = New System.Windows.Forms.TextBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.DataSetNarzedzia = New VelveZo.DataSetNarzedzia()
        Me.FkbackupBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Fk_backupTableAdapter = New VelveZo.DataSetNarzedziaTableAdapters.fk_backupTableAdapter()
        Me.DataSetOkresy = New VelveZo.DataSetOkresy()
        Me.KonfiguracjaBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.KonfiguracjaTableAdapter = New VelveZo.DataSetOkresyTableAdapters.konfiguracjaTableAdapter()
        Me.MyButtonAnuluj = New VelveZo.myButton(Me.components)
        Me.MyButtonWykonaj = New VelveZo.myButton(Me.components)
        Me.TableLayoutPanel1.SuspendLayout()
        Me.Panel1.SuspendLayout()
        CType(Me.DataSetNarzedzia, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FkbackupBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSetOkresy, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KonfiguracjaBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 1
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.TextBoxTekst, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Panel1, 0, 1)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 2
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(724, 413)
        Me.TableLayoutPanel1.TabIndex = 0
        '
        'TextBoxTekst
        '
        Me.TextBoxTekst.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TextBoxTekst.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.TextBoxTekst.Location = New System.Drawing.Point(3, 3)
        Me.TextBoxTekst.Multiline = True
        Me.TextBoxTekst.Name = "TextBoxTekst"
        Me.TextBoxTekst.ReadOnly = True
        Me.TextBoxTekst.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBoxTekst.Size = New System.Drawing.Size(718, 371)
        Me.TextBoxTekst.TabIndex = 0
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.MyButtonAnuluj)
        Me.Panel1.Controls.Add(Me.MyButtonWykonaj)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(3, 380)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(718, 30)
        Me.Panel1.TabIndex = 1
        '
        'DataSetNarzedzia
        '
        Me.DataSetNarzedzia.DataSetName = "DataSetNarzedzia"
        Me.DataSetNarzedzia.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'FkbackupBindingSource
        '
        Me.FkbackupBindingSource.DataMember = "fk_backup"
        Me.FkbackupBindingSource.DataSource = Me.DataSetNarzedzia
        '
        'Fk_backupTableAdapter
        '
        Me.Fk_backupTableAdapter.ClearBeforeFill = True
        '
        'DataSetOkresy
        '
        Me.DataSetOkresy.DataSetName = "DataSetOkresy"
        Me.DataSetOkresy.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'KonfiguracjaBindingSource
        '
        Me.KonfiguracjaBindingSource.DataMember = "konfiguracja"
        Me.KonfiguracjaBindingSource.DataSource = Me.DataSetOkresy
        '
        'KonfiguracjaTableAdapter
        '
        Me.KonfiguracjaTableAdapter.ClearBeforeFill = True
        '
        'MyButtonAnuluj
        '
        Me.MyButtonAnuluj.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.MyButtonAnuluj.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.MyButtonAnuluj.Location = New System.Drawing.Point(435, 4)
        Me.MyButtonAnuluj.Name = "MyButtonAnuluj"
        Me.MyButtonAnuluj.Size = New System.Drawing.Size(129, 23)
        Me.MyButtonAnuluj.TabIndex = 1
        Me.MyButtonAnuluj.Text = "Anuluj"
        Me.MyButtonAnuluj.UseVisualStyleBackColor = True
        '
        'MyButtonWykonaj
        '
        Me.MyButtonWykonaj.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.MyButtonWykonaj.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.MyButtonWykonaj.Location = New System.Drawing.Point(580, 4)
        Me.MyButtonWykonaj.Name = "MyButtonWykonaj"
        Me.MyButtonWykonaj.Size = New System.Drawing.Size(129, 23)
        Me.MyButtonWykonaj.TabIndex = 0
        Me.MyButtonWykonaj.Text = "Wykonaj backup"
        Me.MyButtonWykonaj.UseVisualStyleBackColor = True
        '
        'FormBackup
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(724, 413)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Name = "FormBackup"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Backup bazy danych"
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        CType(Me.DataSetNarzedzia, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FkbackupBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSetOkresy, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KonfiguracjaBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents TableLayoutPanel1 As TableLayoutPanel
    Friend WithEvents Panel1 As Panel
    Friend WithEvents MyButtonWykonaj As myButton
    Friend WithEvents TextBoxTekst As TextBox
    Friend WithEvents MyButtonAnuluj As myButton
    Friend WithEvents DataSetNarzedzia As DataSetNarzedzia
    Friend WithEvents FkbackupBindingSource As BindingSource
    Friend WithEvents Fk_backupTableAdapter As DataSetNarzedziaTableAdapters.fk_backupTableAdapter
    Friend WithEvents DataSetOkresy As DataSetOkresy
    Friend WithEvents KonfiguracjaBindingSource As BindingSource
    Friend WithEvents KonfiguracjaTableAdapter As DataSetOkresyTableAdapters.konfiguracjaTableAdapter
End Class
