Partial Class frmMain
    Inherits System.Windows.Forms.Form

    Friend WithEvents ButtonClimateZoneLookup As System.Windows.Forms.Button
    Friend WithEvents TabOperationalStationarySources As System.Windows.Forms.TabControl
    Friend WithEvents SubModuleStationaryGeneratorsPumpsUse As System.Windows.Forms.TabPage
    Friend WithEvents ButtonStationaryGeneratorsPumpsUsePrevious As System.Windows.Forms.Button
    Friend WithEvents ButtonStationaryGeneratorsPumpsUseNext As System.Windows.Forms.Button
    Friend WithEvents GroupBox77 As System.Windows.Forms.GroupBox
    Friend WithEvents txtStationaryGeneratorsPumpsUseRemarks As System.Windows.Forms.RichTextBox
    Friend WithEvents DataGridStationaryGeneratorsPumpsUse As System.Windows.Forms.DataGridView
    Friend WithEvents ButtonStationaryGeneratorsPumpsUseUndo As System.Windows.Forms.Button
    Friend WithEvents ButtonStationaryGeneratorsPumpsUseImport As System.Windows.Forms.Button
    Friend WithEvents ButtonStationaryGeneratorsPumpsUseDefault As System.Windows.Forms.Button
    Friend WithEvents SubModuleStationaryBoilersUse As System.Windows.Forms.TabPage
    Friend WithEvents ButtonStationaryBoilersUsePrevious As System.Windows.Forms.Button
    Friend WithEvents ButtonStationaryBoilersUseNext As System.Windows.Forms.Button
    Friend WithEvents GroupBox78 As System.Windows.Forms.GroupBox
    Friend WithEvents txtStationaryBoilersUseRemarks As System.Windows.Forms.RichTextBox
    Friend WithEvents DataGridStationaryBoilersUse As System.Windows.Forms.DataGridView
    Friend WithEvents ButtonStationaryBoilersUseUndo As System.Windows.Forms.Button
    Friend WithEvents ButtonStationaryBoilersUseImport As System.Windows.Forms.Button
    Friend WithEvents ButtonStationaryBoilersUseDefault As System.Windows.Forms.Button
    Friend WithEvents SubModuleStationaryUserDefined As System.Windows.Forms.TabPage
    Friend WithEvents ButtonStationaryUserDefinedPrevious As System.Windows.Forms.Button
    Friend WithEvents ButtonStationaryUserDefinedNext As System.Windows.Forms.Button
    Friend WithEvents GroupBox79 As System.Windows.Forms.GroupBox
    Friend WithEvents txtStationaryUserDefinedRemarks As System.Windows.Forms.RichTextBox
    Friend WithEvents DataGridStationaryUserDefined As System.Windows.Forms.DataGridView
    Friend WithEvents ButtonStationaryUserDefinedUndo As System.Windows.Forms.Button
    Friend WithEvents ButtonStationaryUserDefinedImport As System.Windows.Forms.Button
    Friend WithEvents ButtonStationaryUserDefinedDefault As System.Windows.Forms.Button
    Friend WithEvents SubModuleStationaryGeneratorsPumpsEF As TabPage
    Friend WithEvents ButtonStationaryGeneratorsPumpsEFPrevious As Button
    Friend WithEvents ButtonStationaryGeneratorsPumpsEFNext As Button
    Friend WithEvents GroupBox74 As GroupBox
    Friend WithEvents txtStationaryGeneratorsPumpsEFRemarks As RichTextBox
    Friend WithEvents DataGridStationaryGeneratorsPumpsEF As DataGridView
    Friend WithEvents ButtonStationaryGeneratorsPumpsEFUndo As Button
End Class
