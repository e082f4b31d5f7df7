Partial Class FHome
    Inherits System.Windows.Forms.Form

    Friend WithEvents PictureBoxFeuxInformation As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxInfoInformation As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxFeuxObjectifs As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxFeuxCharge As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxFeuxClimat As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxInfoObjectifs As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxInfoCharge As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxInfoClimat As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxInfoStructure As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxInfoEndommagement As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxInfoGel As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxFeuxStructure As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxFeuxEndommagement As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxFeuxGel As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxModuleInformation As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxModuleObjectifs As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxModuleCharge As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxModuleClimat As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxModuleStructure As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxModuleEndommagement As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxModuleGel As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxFeuxCalcul As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxLancerCalcul As System.Windows.Forms.PictureBox
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents FichierToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NouveauToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OuvrirToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents toolStripSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents EnregistrerToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EnregistrersousToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents toolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents QuitterToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ModuleToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents InformationGénéraleToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ObjectifsDeConceptionToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DéfinitionDeLaChargeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DonnéesClimatiquesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents StructureDeLaChausséeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ModèlesDendommagementToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents VérificationAuGelToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AideToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SommaireToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents toolStripSeparator5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ÀproposdeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
End Class
