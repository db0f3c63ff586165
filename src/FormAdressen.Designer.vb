<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormAdressen
    Inherits System.Windows.Forms.Form

    'Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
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

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormAdressen))
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.AdressenBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataSetAdressen = New DorsaNia.DataSetAdressen()
        Me.Kundennummer = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.ButtonOk = New System.Windows.Forms.Button()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Anrede = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Firma = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Vorname = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Nachname = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Position = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Postfach = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Straße = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Land = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Postleitzahl = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Ort = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LieferAnrede = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LieferFirma = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LieferVorname = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LieferNachname = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LieferPosition = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LieferPostfach = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LieferStraße = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LieferLand = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LieferPostleitzahl = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LieferOrt = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Kategorie = New System.Windows.Forms.DataGridViewTextBoxColumn()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AdressenBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSetAdressen, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "Tag"
        Me.DataGridViewTextBoxColumn1.HeaderText = "Tag"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        '
        'DataGridView1
        '
        Me.DataGridView1.AutoGenerateColumns = False
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn2, Me.Anrede, Me.Firma, Me.Vorname, Me.Nachname, Me.Position, Me.Postfach, Me.Straße, Me.Land, Me.Postleitzahl, Me.Ort, Me.LieferAnrede, Me.LieferFirma, Me.LieferVorname, Me.LieferNachname, Me.LieferPosition, Me.LieferPostfach, Me.LieferStraße, Me.LieferLand, Me.LieferPostleitzahl, Me.LieferOrt, Me.Kategorie})
        ' Erst nach den Spalten: Mono misst sonst Zellen der neuen Zeile, die es noch nicht gibt
        Me.DataGridView1.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.AllCells
        Me.DataGridView1.DataSource = Me.AdressenBindingSource
        Me.DataGridView1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridView1.Location = New System.Drawing.Point(0, 22)
        Me.DataGridView1.MultiSelect = False
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.Size = New System.Drawing.Size(784, 494)
        Me.DataGridView1.TabIndex = 0
        '
        'AdressenBindingSource
        '
        Me.AdressenBindingSource.DataMember = "Adressen"
        Me.AdressenBindingSource.DataSource = Me.DataSetAdressen
        '
        'DataSetAdressen
        '
        Me.DataSetAdressen.DataSetName = "DataSetAdressen"
        Me.DataSetAdressen.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Kundennummer
        '
        Me.Kundennummer.DataPropertyName = "Kundennummer"
        Me.Kundennummer.HeaderText = "Kundennummer"
        Me.Kundennummer.Name = "Kundennummer"
        Me.Kundennummer.Width = 106
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.ButtonOk)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel2.Location = New System.Drawing.Point(0, 516)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(784, 45)
        Me.Panel2.TabIndex = 4
        '
        'ButtonOk
        '
        Me.ButtonOk.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonOk.Location = New System.Drawing.Point(697, 10)
        Me.ButtonOk.Name = "ButtonOk"
        Me.ButtonOk.Size = New System.Drawing.Size(75, 23)
        Me.ButtonOk.TabIndex = 0
        Me.ButtonOk.Text = "Ok"
        Me.ButtonOk.UseVisualStyleBackColor = True
        '
        'Panel1
        '
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(784, 22)
        Me.Panel1.TabIndex = 5
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "Kundennummer"
        Me.DataGridViewTextBoxColumn2.HeaderText = "Kundennummer"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.Width = 106
        '
        'Anrede
        '
        Me.Anrede.DataPropertyName = "Anrede"
        Me.Anrede.HeaderText = "Anrede"
        Me.Anrede.Name = "Anrede"
        Me.Anrede.Width = 66
        '
        'Firma
        '
        Me.Firma.DataPropertyName = "Firma"
        Me.Firma.HeaderText = "Firma"
        Me.Firma.Name = "Firma"
        Me.Firma.Width = 57
        '
        'Vorname
        '
        Me.Vorname.DataPropertyName = "Vorname"
        Me.Vorname.HeaderText = "Vorname"
        Me.Vorname.Name = "Vorname"
        Me.Vorname.Width = 74
        '
        'Nachname
        '
        Me.Nachname.DataPropertyName = "Nachname"
        Me.Nachname.HeaderText = "Nachname"
        Me.Nachname.Name = "Nachname"
        Me.Nachname.Width = 84
        '
        'Position
        '
        Me.Position.DataPropertyName = "Position"
        Me.Position.HeaderText = "Position"
        Me.Position.Name = "Position"
        Me.Position.Width = 69
        '
        'Postfach
        '
        Me.Postfach.DataPropertyName = "Postfach"
        Me.Postfach.HeaderText = "Postfach"
        Me.Postfach.Name = "Postfach"
        Me.Postfach.Width = 74
        '
        'Straße
        '
        Me.Straße.DataPropertyName = "Straße"
        Me.Straße.HeaderText = "Straße"
        Me.Straße.Name = "Straße"
        Me.Straße.Width = 63
        '
        'Land
        '
        Me.Land.DataPropertyName = "Land"
        Me.Land.HeaderText = "Land"
        Me.Land.Name = "Land"
        Me.Land.Width = 56
        '
        'Postleitzahl
        '
        Me.Postleitzahl.DataPropertyName = "Postleitzahl"
        Me.Postleitzahl.HeaderText = "Postleitzahl"
        Me.Postleitzahl.Name = "Postleitzahl"
        Me.Postleitzahl.Width = 85
        '
        'Ort
        '
        Me.Ort.DataPropertyName = "Ort"
        Me.Ort.HeaderText = "Ort"
        Me.Ort.Name = "Ort"
        Me.Ort.Width = 46
        '
        'LieferAnrede
        '
        Me.LieferAnrede.DataPropertyName = "LieferAnrede"
        Me.LieferAnrede.HeaderText = "LieferAnrede"
        Me.LieferAnrede.Name = "LieferAnrede"
        Me.LieferAnrede.Width = 92
        '
        'LieferFirma
        '
        Me.LieferFirma.DataPropertyName = "LieferFirma"
        Me.LieferFirma.HeaderText = "LieferFirma"
        Me.LieferFirma.Name = "LieferFirma"
        Me.LieferFirma.Width = 83
        '
        'LieferVorname
        '
        Me.LieferVorname.DataPropertyName = "LieferVorname"
        Me.LieferVorname.HeaderText = "LieferVorname"
        Me.LieferVorname.Name = "LieferVorname"
        '
        'LieferNachname
        '
        Me.LieferNachname.DataPropertyName = "LieferNachname"
        Me.LieferNachname.HeaderText = "LieferNachname"
        Me.LieferNachname.Name = "LieferNachname"
        Me.LieferNachname.Width = 110
        '
        'LieferPosition
        '
        Me.LieferPosition.DataPropertyName = "LieferPosition"
        Me.LieferPosition.HeaderText = "LieferPosition"
        Me.LieferPosition.Name = "LieferPosition"
        Me.LieferPosition.Width = 95
        '
        'LieferPostfach
        '
        Me.LieferPostfach.DataPropertyName = "LieferPostfach"
        Me.LieferPostfach.HeaderText = "LieferPostfach"
        Me.LieferPostfach.Name = "LieferPostfach"
        '
        'LieferStraße
        '
        Me.LieferStraße.DataPropertyName = "LieferStraße"
        Me.LieferStraße.HeaderText = "LieferStraße"
        Me.LieferStraße.Name = "LieferStraße"
        Me.LieferStraße.Width = 89
        '
        'LieferLand
        '
        Me.LieferLand.DataPropertyName = "LieferLand"
        Me.LieferLand.HeaderText = "LieferLand"
        Me.LieferLand.Name = "LieferLand"
        Me.LieferLand.Width = 82
        '
        'LieferPostleitzahl
        '
        Me.LieferPostleitzahl.DataPropertyName = "LieferPostleitzahl"
        Me.LieferPostleitzahl.HeaderText = "LieferPostleitzahl"
        Me.LieferPostleitzahl.Name = "LieferPostleitzahl"
        Me.LieferPostleitzahl.Width = 111
        '
        'LieferOrt
        '
        Me.LieferOrt.DataPropertyName = "LieferOrt"
        Me.LieferOrt.HeaderText = "LieferOrt"
        Me.LieferOrt.Name = "LieferOrt"
        Me.LieferOrt.Width = 72
        '
        'Kategorie
        '
        Me.Kategorie.DataPropertyName = "Kategorie"
        Me.Kategorie.HeaderText = "Kategorie"
        Me.Kategorie.Name = "Kategorie"
        Me.Kategorie.Width = 77
        '
        'FormAdressen
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(784, 561)
        Me.Controls.Add(Me.DataGridView1)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Panel2)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MinimizeBox = False
        Me.Name = "FormAdressen"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Adressen"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AdressenBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSetAdressen, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Public WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents AdressenBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DataSetAdressen As DataSetAdressen
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents ButtonOk As System.Windows.Forms.Button
    Friend WithEvents Kundennummer As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Anrede As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Firma As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Vorname As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Nachname As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Position As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Postfach As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Straße As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Land As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Postleitzahl As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Ort As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LieferAnrede As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LieferFirma As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LieferVorname As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LieferNachname As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LieferPosition As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LieferPostfach As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LieferStraße As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LieferLand As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LieferPostleitzahl As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LieferOrt As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Kategorie As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
