<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim KupacIDLabel As System.Windows.Forms.Label
        Dim ImeLabel As System.Windows.Forms.Label
        Dim PrezimeLabel As System.Windows.Forms.Label
        Dim TelefonLabel As System.Windows.Forms.Label
        Dim AdresaLabel As System.Windows.Forms.Label
        Dim MjestoLabel As System.Windows.Forms.Label
        Dim DrzavaLabel As System.Windows.Forms.Label
        Dim PutanjaLabel As System.Windows.Forms.Label
        Dim CijenaLabel As System.Windows.Forms.Label
        Dim DatumLabel As System.Windows.Forms.Label
        Me.BazaObjekti = New Predracuni.BazaObjekti
        Me.KupacBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.KupacTableAdapter = New Predracuni.BazaObjektiTableAdapters.KupacTableAdapter
        Me.KupacIDTextBox = New System.Windows.Forms.TextBox
        Me.ImeTextBox = New System.Windows.Forms.TextBox
        Me.PrezimeTextBox = New System.Windows.Forms.TextBox
        Me.TelefonTextBox = New System.Windows.Forms.TextBox
        Me.AdresaTextBox = New System.Windows.Forms.TextBox
        Me.MjestoTextBox = New System.Windows.Forms.TextBox
        Me.DrzavaTextBox = New System.Windows.Forms.TextBox
        Me.PutanjaTextBox = New System.Windows.Forms.TextBox
        Me.CijenaTextBox = New System.Windows.Forms.TextBox
        Me.DatumDateTimePicker = New System.Windows.Forms.DateTimePicker
        Me.Slika = New System.Windows.Forms.PictureBox
        Me.Button1 = New System.Windows.Forms.Button
        Me.Button2 = New System.Windows.Forms.Button
        Me.Button3 = New System.Windows.Forms.Button
        Me.Button4 = New System.Windows.Forms.Button
        Me.Button5 = New System.Windows.Forms.Button
        KupacIDLabel = New System.Windows.Forms.Label
        ImeLabel = New System.Windows.Forms.Label
        PrezimeLabel = New System.Windows.Forms.Label
        TelefonLabel = New System.Windows.Forms.Label
        AdresaLabel = New System.Windows.Forms.Label
        MjestoLabel = New System.Windows.Forms.Label
        DrzavaLabel = New System.Windows.Forms.Label
        PutanjaLabel = New System.Windows.Forms.Label
        CijenaLabel = New System.Windows.Forms.Label
        DatumLabel = New System.Windows.Forms.Label
        CType(Me.BazaObjekti, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KupacBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Slika, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'BazaObjekti
        '
        Me.BazaObjekti.DataSetName = "BazaObjekti"
        Me.BazaObjekti.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'KupacBindingSource
        '
        Me.KupacBindingSource.DataMember = "Kupac"
        Me.KupacBindingSource.DataSource = Me.BazaObjekti
        '
        'KupacTableAdapter
        '
        Me.KupacTableAdapter.ClearBeforeFill = True
        '
        'KupacIDLabel
        '
        KupacIDLabel.AutoSize = True
        KupacIDLabel.Location = New System.Drawing.Point(8, 54)
        KupacIDLabel.Name = "KupacIDLabel"
        KupacIDLabel.Size = New System.Drawing.Size(55, 13)
        KupacIDLabel.TabIndex = 1
        KupacIDLabel.Text = "Kupac ID:"
        '
        'KupacIDTextBox
        '
        Me.KupacIDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.KupacBindingSource, "KupacID", True))
        Me.KupacIDTextBox.Location = New System.Drawing.Point(69, 51)
        Me.KupacIDTextBox.Name = "KupacIDTextBox"
        Me.KupacIDTextBox.Size = New System.Drawing.Size(100, 20)
        Me.KupacIDTextBox.TabIndex = 2
        '
        'ImeLabel
        '
        ImeLabel.AutoSize = True
        ImeLabel.Location = New System.Drawing.Point(36, 80)
        ImeLabel.Name = "ImeLabel"
        ImeLabel.Size = New System.Drawing.Size(27, 13)
        ImeLabel.TabIndex = 3
        ImeLabel.Text = "Ime:"
        '
        'ImeTextBox
        '
        Me.ImeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.KupacBindingSource, "Ime", True))
        Me.ImeTextBox.Location = New System.Drawing.Point(69, 77)
        Me.ImeTextBox.Name = "ImeTextBox"
        Me.ImeTextBox.Size = New System.Drawing.Size(175, 20)
        Me.ImeTextBox.TabIndex = 4
        '
        'PrezimeLabel
        '
        PrezimeLabel.AutoSize = True
        PrezimeLabel.Location = New System.Drawing.Point(16, 106)
        PrezimeLabel.Name = "PrezimeLabel"
        PrezimeLabel.Size = New System.Drawing.Size(47, 13)
        PrezimeLabel.TabIndex = 5
        PrezimeLabel.Text = "Prezime:"
        '
        'PrezimeTextBox
        '
        Me.PrezimeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.KupacBindingSource, "Prezime", True))
        Me.PrezimeTextBox.Location = New System.Drawing.Point(69, 103)
        Me.PrezimeTextBox.Name = "PrezimeTextBox"
        Me.PrezimeTextBox.Size = New System.Drawing.Size(175, 20)
        Me.PrezimeTextBox.TabIndex = 6
        '
        'TelefonLabel
        '
        TelefonLabel.AutoSize = True
        TelefonLabel.Location = New System.Drawing.Point(17, 132)
        TelefonLabel.Name = "TelefonLabel"
        TelefonLabel.Size = New System.Drawing.Size(46, 13)
        TelefonLabel.TabIndex = 7
        TelefonLabel.Text = "Telefon:"
        '
        'TelefonTextBox
        '
        Me.TelefonTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.KupacBindingSource, "Telefon", True))
        Me.TelefonTextBox.Location = New System.Drawing.Point(69, 129)
        Me.TelefonTextBox.Name = "TelefonTextBox"
        Me.TelefonTextBox.Size = New System.Drawing.Size(175, 20)
        Me.TelefonTextBox.TabIndex = 8
        '
        'AdresaLabel
        '
        AdresaLabel.AutoSize = True
        AdresaLabel.Location = New System.Drawing.Point(20, 158)
        AdresaLabel.Name = "AdresaLabel"
        AdresaLabel.Size = New System.Drawing.Size(43, 13)
        AdresaLabel.TabIndex = 9
        AdresaLabel.Text = "Adresa:"
        '
        'AdresaTextBox
        '
        Me.AdresaTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.KupacBindingSource, "Adresa", True))
        Me.AdresaTextBox.Location = New System.Drawing.Point(69, 155)
        Me.AdresaTextBox.Name = "AdresaTextBox"
        Me.AdresaTextBox.Size = New System.Drawing.Size(175, 20)
        Me.AdresaTextBox.TabIndex = 10
        '
        'MjestoLabel
        '
        MjestoLabel.AutoSize = True
        MjestoLabel.Location = New System.Drawing.Point(22, 184)
        MjestoLabel.Name = "MjestoLabel"
        MjestoLabel.Size = New System.Drawing.Size(41, 13)
        MjestoLabel.TabIndex = 11
        MjestoLabel.Text = "Mjesto:"
        '
        'MjestoTextBox
        '
        Me.MjestoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.KupacBindingSource, "Mjesto", True))
        Me.MjestoTextBox.Location = New System.Drawing.Point(69, 181)
        Me.MjestoTextBox.Name = "MjestoTextBox"
        Me.MjestoTextBox.Size = New System.Drawing.Size(175, 20)
        Me.MjestoTextBox.TabIndex = 12
        '
        'DrzavaLabel
        '
        DrzavaLabel.AutoSize = True
        DrzavaLabel.Location = New System.Drawing.Point(19, 210)
        DrzavaLabel.Name = "DrzavaLabel"
        DrzavaLabel.Size = New System.Drawing.Size(44, 13)
        DrzavaLabel.TabIndex = 13
        DrzavaLabel.Text = "Drzava:"
        '
        'DrzavaTextBox
        '
        Me.DrzavaTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.KupacBindingSource, "Drzava", True))
        Me.DrzavaTextBox.Location = New System.Drawing.Point(69, 207)
        Me.DrzavaTextBox.Name = "DrzavaTextBox"
        Me.DrzavaTextBox.Size = New System.Drawing.Size(175, 20)
        Me.DrzavaTextBox.TabIndex = 14
        '
        'PutanjaLabel
        '
        PutanjaLabel.AutoSize = True
        PutanjaLabel.Location = New System.Drawing.Point(17, 236)
        PutanjaLabel.Name = "PutanjaLabel"
        PutanjaLabel.Size = New System.Drawing.Size(46, 13)
        PutanjaLabel.TabIndex = 15
        PutanjaLabel.Text = "Putanja:"
        '
        'PutanjaTextBox
        '
        Me.PutanjaTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.KupacBindingSource, "Putanja", True))
        Me.PutanjaTextBox.Location = New System.Drawing.Point(69, 233)
        Me.PutanjaTextBox.Name = "PutanjaTextBox"
        Me.PutanjaTextBox.Size = New System.Drawing.Size(100, 20)
        Me.PutanjaTextBox.TabIndex = 16
        '
        'CijenaLabel
        '
        CijenaLabel.AutoSize = True
        CijenaLabel.Location = New System.Drawing.Point(24, 262)
        CijenaLabel.Name = "CijenaLabel"
        CijenaLabel.Size = New System.Drawing.Size(39, 13)
        CijenaLabel.TabIndex = 17
        CijenaLabel.Text = "Cijena:"
        '
        'CijenaTextBox
        '
        Me.CijenaTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.KupacBindingSource, "Cijena", True))
        Me.CijenaTextBox.Location = New System.Drawing.Point(69, 259)
        Me.CijenaTextBox.Name = "CijenaTextBox"
        Me.CijenaTextBox.Size = New System.Drawing.Size(100, 20)
        Me.CijenaTextBox.TabIndex = 18
        '
        'DatumLabel
        '
        DatumLabel.AutoSize = True
        DatumLabel.Location = New System.Drawing.Point(22, 289)
        DatumLabel.Name = "DatumLabel"
        DatumLabel.Size = New System.Drawing.Size(41, 13)
        DatumLabel.TabIndex = 19
        DatumLabel.Text = "Datum:"
        '
        'DatumDateTimePicker
        '
        Me.DatumDateTimePicker.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.KupacBindingSource, "Datum", True))
        Me.DatumDateTimePicker.Location = New System.Drawing.Point(69, 285)
        Me.DatumDateTimePicker.Name = "DatumDateTimePicker"
        Me.DatumDateTimePicker.Size = New System.Drawing.Size(100, 20)
        Me.DatumDateTimePicker.TabIndex = 20
        '
        'Slika
        '
        Me.Slika.Location = New System.Drawing.Point(318, 51)
        Me.Slika.Name = "Slika"
        Me.Slika.Size = New System.Drawing.Size(328, 267)
        Me.Slika.TabIndex = 21
        Me.Slika.TabStop = False
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(69, 324)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(76, 26)
        Me.Button1.TabIndex = 22
        Me.Button1.Text = "Novi Kupac"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(151, 324)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(75, 26)
        Me.Button2.TabIndex = 23
        Me.Button2.Text = "Snimi"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(188, 231)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(24, 23)
        Me.Button3.TabIndex = 24
        Me.Button3.Text = "<"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(218, 231)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(24, 23)
        Me.Button4.TabIndex = 25
        Me.Button4.Text = ">"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Button5
        '
        Me.Button5.Location = New System.Drawing.Point(232, 324)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(81, 26)
        Me.Button5.TabIndex = 26
        Me.Button5.Text = "Učitaj Sliku"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(658, 464)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Slika)
        Me.Controls.Add(DatumLabel)
        Me.Controls.Add(Me.DatumDateTimePicker)
        Me.Controls.Add(CijenaLabel)
        Me.Controls.Add(Me.CijenaTextBox)
        Me.Controls.Add(PutanjaLabel)
        Me.Controls.Add(Me.PutanjaTextBox)
        Me.Controls.Add(DrzavaLabel)
        Me.Controls.Add(Me.DrzavaTextBox)
        Me.Controls.Add(MjestoLabel)
        Me.Controls.Add(Me.MjestoTextBox)
        Me.Controls.Add(AdresaLabel)
        Me.Controls.Add(Me.AdresaTextBox)
        Me.Controls.Add(TelefonLabel)
        Me.Controls.Add(Me.TelefonTextBox)
        Me.Controls.Add(PrezimeLabel)
        Me.Controls.Add(Me.PrezimeTextBox)
        Me.Controls.Add(ImeLabel)
        Me.Controls.Add(Me.ImeTextBox)
        Me.Controls.Add(KupacIDLabel)
        Me.Controls.Add(Me.KupacIDTextBox)
        Me.Name = "Form1"
        Me.Text = "Form1"
        CType(Me.BazaObjekti, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KupacBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Slika, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents BazaObjekti As Predracuni.BazaObjekti
    Friend WithEvents KupacBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents KupacTableAdapter As Predracuni.BazaObjektiTableAdapters.KupacTableAdapter
    Friend WithEvents KupacIDTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ImeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents PrezimeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents TelefonTextBox As System.Windows.Forms.TextBox
    Friend WithEvents AdresaTextBox As System.Windows.Forms.TextBox
    Friend WithEvents MjestoTextBox As System.Windows.Forms.TextBox
    Friend WithEvents DrzavaTextBox As System.Windows.Forms.TextBox
    Friend WithEvents PutanjaTextBox As System.Windows.Forms.TextBox
    Friend WithEvents CijenaTextBox As System.Windows.Forms.TextBox
    Friend WithEvents DatumDateTimePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents Slika As System.Windows.Forms.PictureBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button5 As System.Windows.Forms.Button

End Class
