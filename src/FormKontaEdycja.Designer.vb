<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class FormKontaEdycja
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
        Dim KontoLabel As System.Windows.Forms.Label
        Dim Nazwa_kontaLabel As System.Windows.Forms.Label
        Dim Kod_pocztowyLabel As System.Windows.Forms.Label
        Dim MiejscowoscLabel As System.Windows.Forms.Label
        Dim AdresLabel As System.Windows.Forms.Label
        Dim NipLabel As System.Windows.Forms.Label
        Dim Konto_bankoweLabel As System.Windows.Forms.Label
        Me.ButtonZapisz = New System.Windows.Forms.Button()
        Me.ButtonAnuluj = New System.Windows.Forms.Button()
        Me.Kod_pocztowyMaskedTextBox = New System.Windows.Forms.MaskedTextBox()
        Me.kontoMaskedTextBox = New System.Windows.Forms.MaskedTextBox()
        Me.Nazwa_kontaMaskedTextBox = New System.Windows.Forms.MaskedTextBox()
        Me.MiejscowoscMaskedTextBox = New System.Windows.Forms.MaskedTextBox()
        Me.AdresMaskedTextBox = New System.Windows.Forms.MaskedTextBox()
        Me.NipMaskedTextBox = New System.Windows.Forms.MaskedTextBox()
        Me.Konto_bankoweMaskedTextBox = New System.Windows.Forms.MaskedTextBox()
        Me.GusBtn = New System.Windows.Forms.Button()
        KontoLabel = New System.Windows.Forms.Label()
        Nazwa_kontaLabel = New System.Windows.Forms.Label()
        Kod_pocztowyLabel = New System.Windows.Forms.Label()
        MiejscowoscLabel = New System.Windows.Forms.Label()
        AdresLabel = New System.Windows.Forms.Label()
        NipLabel = New System.Windows.Forms.Label()
        Konto_bankoweLabel = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'KontoLabel
        '
        KontoLabel.AutoSize = True
        KontoLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        KontoLabel.Location = New System.Drawing.Point(25, 15)
        KontoLabel.Name = "KontoLabel"
        KontoLabel.Size = New System.Drawing.Size(104, 15)
        KontoLabel.TabIndex = 2
        KontoLabel.Text = "Konto księgowe :"
        '
        'Nazwa_kontaLabel
        '
        Nazwa_kontaLabel.AutoSize = True
        Nazwa_kontaLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Nazwa_kontaLabel.Location = New System.Drawing.Point(43, 44)
        Nazwa_kontaLabel.Name = "Nazwa_kontaLabel"
        Nazwa_kontaLabel.Size = New System.Drawing.Size(86, 15)
        Nazwa_kontaLabel.TabIndex = 3
        Nazwa_kontaLabel.Text = "Nazwa konta :"
        '
        'Kod_pocztowyLabel
        '
        Kod_pocztowyLabel.AutoSize = True
        Kod_pocztowyLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Kod_pocztowyLabel.Location = New System.Drawing.Point(37, 95)
        Kod_pocztowyLabel.Name = "Kod_pocztowyLabel"
        Kod_pocztowyLabel.Size = New System.Drawing.Size(92, 15)
        Kod_pocztowyLabel.TabIndex = 4
        Kod_pocztowyLabel.Text = "Kod pocztowy :"
        '
        'MiejscowoscLabel
        '
        MiejscowoscLabel.AutoSize = True
        MiejscowoscLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        MiejscowoscLabel.Location = New System.Drawing.Point(41, 122)
        MiejscowoscLabel.Name = "MiejscowoscLabel"
        MiejscowoscLabel.Size = New System.Drawing.Size(88, 15)
        MiejscowoscLabel.TabIndex = 6
        MiejscowoscLabel.Text = "Miejscowość :"
        '
        'AdresLabel
        '
        AdresLabel.AutoSize = True
        AdresLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        AdresLabel.Location = New System.Drawing.Point(82, 148)
        AdresLabel.Name = "AdresLabel"
        AdresLabel.Size = New System.Drawing.Size(47, 15)
        AdresLabel.TabIndex = 8
        AdresLabel.Text = "Adres :"
        '
        'NipLabel
        '
        NipLabel.AutoSize = True
        NipLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        NipLabel.Location = New System.Drawing.Point(98, 174)
        NipLabel.Name = "NipLabel"
        NipLabel.Size = New System.Drawing.Size(31, 15)
        NipLabel.TabIndex = 10
        NipLabel.Text = "Nip :"
        '
        'Konto_bankoweLabel
        '
        Konto_bankoweLabel.AutoSize = True
        Konto_bankoweLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Konto_bankoweLabel.Location = New System.Drawing.Point(28, 200)
        Konto_bankoweLabel.Name = "Konto_bankoweLabel"
        Konto_bankoweLabel.Size = New System.Drawing.Size(101, 15)
        Konto_bankoweLabel.TabIndex = 12
        Konto_bankoweLabel.Text = "Konto bankowe :"
        '
        'ButtonZapisz
        '
        Me.ButtonZapisz.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ButtonZapisz.Location = New System.Drawing.Point(132, 254)
        Me.ButtonZapisz.Name = "ButtonZapisz"
        Me.ButtonZapisz.Size = New System.Drawing.Size(108, 23)
        Me.ButtonZapisz.TabIndex = 7
        Me.ButtonZapisz.Text = "Zapisz i zamknij"
        Me.ButtonZapisz.UseVisualStyleBackColor = True
        '
        'ButtonAnuluj
        '
        Me.ButtonAnuluj.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.ButtonAnuluj.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ButtonAnuluj.Location = New System.Drawing.Point(261, 254)
        Me.ButtonAnuluj.Name = "ButtonAnuluj"
        Me.ButtonAnuluj.Size = New System.Drawing.Size(108, 23)
        Me.ButtonAnuluj.TabIndex = 8
        Me.ButtonAnuluj.Text = "Anuluj"
        Me.ButtonAnuluj.UseVisualStyleBackColor = True
        '
        'Kod_pocztowyMaskedTextBox
        '
        Me.Kod_pocztowyMaskedTextBox.CutCopyMaskFormat = System.Windows.Forms.MaskFormat.ExcludePromptAndLiterals
        Me.Kod_pocztowyMaskedTextBox.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Kod_pocztowyMaskedTextBox.Location = New System.Drawing.Point(132, 92)
        Me.Kod_pocztowyMaskedTextBox.Name = "Kod_pocztowyMaskedTextBox"
        Me.Kod_pocztowyMaskedTextBox.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.Kod_pocztowyMaskedTextBox.Size = New System.Drawing.Size(69, 21)
        Me.Kod_pocztowyMaskedTextBox.TabIndex = 2
        Me.Kod_pocztowyMaskedTextBox.TextMaskFormat = System.Windows.Forms.MaskFormat.ExcludePromptAndLiterals
        '
        'kontoMaskedTextBox
        '
        Me.kontoMaskedTextBox.CutCopyMaskFormat = System.Windows.Forms.MaskFormat.ExcludePromptAndLiterals
        Me.kontoMaskedTextBox.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.kontoMaskedTextBox.Location = New System.Drawing.Point(132, 12)
        Me.kontoMaskedTextBox.Mask = "099 CCCCCCCCCCCC"
        Me.kontoMaskedTextBox.Name = "kontoMaskedTextBox"
        Me.kontoMaskedTextBox.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.kontoMaskedTextBox.Size = New System.Drawing.Size(147, 21)
        Me.kontoMaskedTextBox.TabIndex = 0
        Me.kontoMaskedTextBox.TextMaskFormat = System.Windows.Forms.MaskFormat.ExcludePromptAndLiterals
        '
        'Nazwa_kontaMaskedTextBox
        '
        Me.Nazwa_kontaMaskedTextBox.CutCopyMaskFormat = System.Windows.Forms.MaskFormat.ExcludePromptAndLiterals
        Me.Nazwa_kontaMaskedTextBox.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Nazwa_kontaMaskedTextBox.Location = New System.Drawing.Point(132, 41)
        Me.Nazwa_kontaMaskedTextBox.Name = "Nazwa_kontaMaskedTextBox"
        Me.Nazwa_kontaMaskedTextBox.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.Nazwa_kontaMaskedTextBox.Size = New System.Drawing.Size(525, 21)
        Me.Nazwa_kontaMaskedTextBox.TabIndex = 1
        '
        'MiejscowoscMaskedTextBox
        '
        Me.MiejscowoscMaskedTextBox.CutCopyMaskFormat = System.Windows.Forms.MaskFormat.ExcludePromptAndLiterals
        Me.MiejscowoscMaskedTextBox.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.MiejscowoscMaskedTextBox.Location = New System.Drawing.Point(132, 119)
        Me.MiejscowoscMaskedTextBox.Name = "MiejscowoscMaskedTextBox"
        Me.MiejscowoscMaskedTextBox.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.MiejscowoscMaskedTextBox.Size = New System.Drawing.Size(467, 21)
        Me.MiejscowoscMaskedTextBox.TabIndex = 3
        '
        'AdresMaskedTextBox
        '
        Me.AdresMaskedTextBox.CutCopyMaskFormat = System.Windows.Forms.MaskFormat.ExcludePromptAndLiterals
        Me.AdresMaskedTextBox.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.AdresMaskedTextBox.Location = New System.Drawing.Point(132, 145)
        Me.AdresMaskedTextBox.Name = "AdresMaskedTextBox"
        Me.AdresMaskedTextBox.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.AdresMaskedTextBox.Size = New System.Drawing.Size(467, 21)
        Me.AdresMaskedTextBox.TabIndex = 4
        '
        'NipMaskedTextBox
        '
        Me.NipMaskedTextBox.CutCopyMaskFormat = System.Windows.Forms.MaskFormat.ExcludePromptAndLiterals
        Me.NipMaskedTextBox.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NipMaskedTextBox.Location = New System.Drawing.Point(132, 171)
        Me.NipMaskedTextBox.Mask = "CCCCCCCCCCCCCCCCCCCC"
        Me.NipMaskedTextBox.Name = "NipMaskedTextBox"
        Me.NipMaskedTextBox.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.NipMaskedTextBox.Size = New System.Drawing.Size(193, 21)
        Me.NipMaskedTextBox.TabIndex = 5
        '
        'Konto_bankoweMaskedTextBox
        '
        Me.Konto_bankoweMaskedTextBox.CutCopyMaskFormat = System.Windows.Forms.MaskFormat.ExcludePromptAndLiterals
        Me.Konto_bankoweMaskedTextBox.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Konto_bankoweMaskedTextBox.Location = New System.Drawing.Point(132, 197)
        Me.Konto_bankoweMaskedTextBox.Mask = "CCCCCCCCCCCCCCCCCCCCCCCCCCCCCCCCCCCCCCCCCCCCCCCCCC"
        Me.Konto_bankoweMaskedTextBox.Name = "Konto_bankoweMaskedTextBox"
        Me.Konto_bankoweMaskedTextBox.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.Konto_bankoweMaskedTextBox.Size = New System.Drawing.Size(467, 21)
        Me.Konto_bankoweMaskedTextBox.TabIndex = 6
        '
        'GusBtn
        '
        Me.GusBtn.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.GusBtn.Location = New System.Drawing.Point(331, 169)
        Me.GusBtn.Name = "GusBtn"
        Me.GusBtn.Size = New System.Drawing.Size(108, 23)
        Me.GusBtn.TabIndex = 13
        Me.GusBtn.Text = "GUS"
        Me.GusBtn.UseVisualStyleBackColor = True
        '
        'FormKontaEdycja
        '
        Me.AcceptButton = Me.ButtonZapisz
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoValidate = System.Windows.Forms.AutoValidate.Disable
        Me.CancelButton = Me.ButtonAnuluj
        Me.ClientSize = New System.Drawing.Size(679, 299)
        Me.Controls.Add(Me.GusBtn)
        Me.Controls.Add(Me.Konto_bankoweMaskedTextBox)
        Me.Controls.Add(Me.NipMaskedTextBox)
        Me.Controls.Add(Me.AdresMaskedTextBox)
        Me.Controls.Add(Me.MiejscowoscMaskedTextBox)
        Me.Controls.Add(Me.Nazwa_kontaMaskedTextBox)
        Me.Controls.Add(Me.kontoMaskedTextBox)
        Me.Controls.Add(Me.Kod_pocztowyMaskedTextBox)
        Me.Controls.Add(Me.ButtonAnuluj)
        Me.Controls.Add(Me.ButtonZapisz)
        Me.Controls.Add(Konto_bankoweLabel)
        Me.Controls.Add(NipLabel)
        Me.Controls.Add(AdresLabel)
        Me.Controls.Add(MiejscowoscLabel)
        Me.Controls.Add(Kod_pocztowyLabel)
        Me.Controls.Add(Nazwa_kontaLabel)
        Me.Controls.Add(KontoLabel)
        Me.Name = "FormKontaEdycja"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Edycja konta księgowego"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ButtonZapisz As Button
    Friend WithEvents ButtonAnuluj As Button
    Friend WithEvents Kod_pocztowyMaskedTextBox As MaskedTextBox
    Friend WithEvents kontoMaskedTextBox As MaskedTextBox
    Friend WithEvents Nazwa_kontaMaskedTextBox As MaskedTextBox
    Friend WithEvents MiejscowoscMaskedTextBox As MaskedTextBox
    Friend WithEvents AdresMaskedTextBox As MaskedTextBox
    Friend WithEvents NipMaskedTextBox As MaskedTextBox
    Friend WithEvents Konto_bankoweMaskedTextBox As MaskedTextBox
    Friend WithEvents GusBtn As Button
End Class
