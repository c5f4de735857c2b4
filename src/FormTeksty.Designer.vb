<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormTeksty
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
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.DataSetWspolne = New VelveZo.DataSetWspolne()
        Me.ObiektyBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ObiektyTableAdapter = New VelveZo.DataSetWspolneTableAdapters.obiektyTableAdapter()
        Me.TextBoxTekst = New System.Windows.Forms.TextBox()
        Me.MyButtonAnuluj = New VelveZo.myButton(Me.components)
        Me.MyButtonZapisz = New VelveZo.myButton(Me.components)
        Me.TableLayoutPanel1.SuspendLayout()
        Me.Panel1.SuspendLayout()
        CType(Me.DataSetWspolne, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ObiektyBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(691, 306)
        Me.TableLayoutPanel1.TabIndex = 0
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.MyButtonAnuluj)
        Me.Panel1.Controls.Add(Me.MyButtonZapisz)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(3, 273)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(685, 30)
        Me.Panel1.TabIndex = 1
        '
        'DataSetWspolne
        '
        Me.DataSetWspolne.DataSetName = "DataSetWspolne"
        Me.DataSetWspolne.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ObiektyBindingSource
        '
        Me.ObiektyBindingSource.DataMember = "obiekty"
        Me.ObiektyBindingSource.DataSource = Me.DataSetWspolne
        '
        'ObiektyTableAdapter
        '
        Me.ObiektyTableAdapter.ClearBeforeFill = True
        '
        'TextBoxTekst
        '
        Me.TextBoxTekst.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ObiektyBindingSource, "wartosc_varchar", True))
        Me.TextBoxTekst.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TextBoxTekst.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.TextBoxTekst.Location = New System.Drawing.Point(3, 3)
        Me.TextBoxTekst.Multiline = True
        Me.TextBoxTekst.Name = "TextBoxTekst"
        Me.TextBoxTekst.Size = New System.Drawing.Size(685, 264)
        Me.TextBoxTekst.TabIndex = 0
        '
        'MyButtonAnuluj
        '
        Me.MyButtonAnuluj.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.MyButtonAnuluj.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.MyButtonAnuluj.Location = New System.Drawing.Point(402, 4)
        Me.MyButtonAnuluj.Name = "MyButtonAnuluj"
        Me.MyButtonAnuluj.Size = New System.Drawing.Size(129, 23)
        Me.MyButtonAnuluj.TabIndex = 1
        Me.MyButtonAnuluj.Text = "Anuluj"
        Me.MyButtonAnuluj.UseVisualStyleBackColor = True
        '
        'MyButtonZapisz
        '
        Me.MyButtonZapisz.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.MyButtonZapisz.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.MyButtonZapisz.Location = New System.Drawing.Point(547, 4)
        Me.MyButtonZapisz.Name = "MyButtonZapisz"
        Me.MyButtonZapisz.Size = New System.Drawing.Size(129, 23)
        Me.MyButtonZapisz.TabIndex = 0
        Me.MyButtonZapisz.Text = "Zapisz i zamknij"
        Me.MyButtonZapisz.UseVisualStyleBackColor = True
        '
        'FormTeksty
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(691, 306)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Name = "FormTeksty"
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        CType(Me.DataSetWspolne, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ObiektyBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents MyButtonZapisz As VelveZo.myButton
    Friend WithEvents DataSetWspolne As VelveZo.DataSetWspolne
    Friend WithEvents ObiektyBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ObiektyTableAdapter As VelveZo.DataSetWspolneTableAdapters.obiektyTableAdapter
    Friend WithEvents TextBoxTekst As System.Windows.Forms.TextBox
    Friend WithEvents MyButtonAnuluj As myButton
End Class
