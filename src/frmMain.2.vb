' Declares fields for controls on the main form: a data grid, several buttons, a tab page with a
' group box, a remarks box and a label, four default-value text boxes, menu items, and a run of
' grid text columns. None of the fields holds logic or state of its own. Because each is declared
' WithEvents, any method in the class with a Handles clause naming one of these fields is bound to
' that control's events. Assigning a new control to the field moves those handlers onto the new
' control.
Option Explicit On
Imports System.ComponentModel
Imports System.Data.SqlServerCe

Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    ''' <summary>
    ''' Friend lets any code in the same assembly reach this grid directly, not just the form's own
    ''' code.
    ''' </summary>
    Friend WithEvents DataGridWater As System.Windows.Forms.DataGridView
    ''' <summary>
    ''' These buttons have only numeric names, so what each does can be learned only from the
    ''' handlers that name them in Handles clauses.
    ''' </summary>
    Friend WithEvents Button107 As System.Windows.Forms.Button
    Friend WithEvents Button108 As System.Windows.Forms.Button
    Friend WithEvents Button109 As System.Windows.Forms.Button
    Friend WithEvents Button110 As System.Windows.Forms.Button
    Friend WithEvents Button111 As System.Windows.Forms.Button
    ''' <summary>
    ''' A TabPage shows nothing until it has been added to a TabControl's TabPages collection.
    ''' </summary>
    Friend WithEvents ModuleSolidWaste As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox23 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' The Text property returns the plain text, while the Rtf property returns the formatted
    ''' markup, so code that stores remarks must choose one of them.
    ''' </summary>
    Friend WithEvents txtSolidWasteRemarks As System.Windows.Forms.RichTextBox
    Friend WithEvents Label121 As System.Windows.Forms.Label
    ''' <summary>
    ''' These five buttons also have only numeric names, and their actions are defined wherever
    ''' Handles clauses refer to them.
    ''' </summary>
    Friend WithEvents Button112 As System.Windows.Forms.Button
    Friend WithEvents Button113 As System.Windows.Forms.Button
    Friend WithEvents Button114 As System.Windows.Forms.Button
    Friend WithEvents Button115 As System.Windows.Forms.Button
    Friend WithEvents Button116 As System.Windows.Forms.Button
    ''' <summary>
    ''' These boxes hold strings only, so code that uses them as numbers must parse them, and an
    ''' empty box or non-numeric text will fail a strict conversion.
    ''' </summary>
    Friend WithEvents txtDefaultN2OIntensityFactor As System.Windows.Forms.TextBox
    Friend WithEvents txtDefaultCH4IntensityFactor As System.Windows.Forms.TextBox
    Friend WithEvents txtDefaultOperationalYear As System.Windows.Forms.TextBox
    Friend WithEvents txtDefaultCO2IntensityFactor As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Each menu item raises Click when it is chosen, and it appears only after it has been added
    ''' to a menu strip or to a parent item's DropDownItems collection.
    ''' </summary>
    Friend WithEvents VehicleEFToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LandUseMitigationToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CommuteMitigationToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EnergyMitigationToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents WaterMitigationToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents WasteMitigationToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' This button is declared here alongside the other controls, and its events are bound the same
    ''' way through Handles clauses.
    ''' </summary>
    Friend WithEvents Button48 As System.Windows.Forms.Button
    ''' <summary>
    ''' DataGridViewTextBoxColumn is written without a namespace, so the project's own imports must
    ''' bring System.Windows.Forms into scope for this line to compile.
    ''' </summary>
    Friend WithEvents DataGridViewTextBoxColumn20 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn21 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn22 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn23 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn24 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn25 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn26 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn27 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn28 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn29 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn30 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn31 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn32 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn33 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn34 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn35 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn36 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn37 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn38 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn39 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn40 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn41 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn42 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn43 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn44 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn45 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn46 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn47 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn48 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn49 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn50 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn51 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn52 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn53 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn54 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn55 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn56 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn57 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn58 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn59 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn60 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn61 As DataGridViewTextBoxColumn
    ''' <summary>
    ''' A column object can belong to only one grid at a time, so adding one of these columns to a
    ''' second grid's Columns collection raises an exception.
    ''' </summary>
    Friend WithEvents DataGridViewTextBoxColumn62 As DataGridViewTextBoxColumn
#End Region

End Class
