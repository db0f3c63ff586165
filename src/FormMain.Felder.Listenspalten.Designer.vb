Partial Class FormMain
    Inherits System.Windows.Forms.Form

    Friend WithEvents AnredeDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Kategorie As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Kundennummer As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AdressenBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DataSetAdressen As DorsaNia.DataSetAdressen
    Friend WithEvents PanelArtikelListe As System.Windows.Forms.Panel
    Friend WithEvents PanelTitelArtikelListe As System.Windows.Forms.Panel
    Friend WithEvents PanelRechnungsdaten As System.Windows.Forms.Panel
    Friend WithEvents PanelTitelRechnung As System.Windows.Forms.Panel
    Friend WithEvents PanelLeer3 As System.Windows.Forms.Panel
    Friend WithEvents ToolStripMenuItemLernvideo As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NummerDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NameDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AnzahlDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents EinheitDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PreisDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MwStDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ButtonUpdate As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox

End Class
