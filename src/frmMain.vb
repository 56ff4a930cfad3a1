' Declares the controls of the main window as Friend WithEvents fields. They cover a vegetation
' module, whose land use change and sequestration pages each pair a grid, a remarks box and a row
' of buttons; a further tab set of grids with remarks boxes; and a mitigation module with
' construction equipment options. The fields hold no logic: handlers bound with Handles clauses
' follow whatever instance each field holds. Option Strict, set here, forbids implicit narrowing
' conversions and late binding in this file's code.
Option Explicit On
Option Strict On

Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' WithEvents turns each field into a property wrapper. Assigning a new control detaches
    ''' Handles-clause handlers from the old instance and attaches them to the new one, so a control
    ''' replaced at run time keeps its handlers. While a field is Nothing, no handler runs.
    ''' </summary>
    Friend WithEvents Button121 As System.Windows.Forms.Button
    Friend WithEvents Button122 As System.Windows.Forms.Button
    Friend WithEvents Button123 As System.Windows.Forms.Button
    ''' <summary>
    ''' The field has the same name as its type. Inside frmMain, the bare name OpenFileDialog
    ''' resolves to this field, which is why the declarations spell out System.Windows.Forms in
    ''' full.
    ''' </summary>
    Friend WithEvents OpenFileDialog As System.Windows.Forms.OpenFileDialog
    Friend WithEvents ModuleVegetation As System.Windows.Forms.TabPage
    Friend WithEvents TabVegetation As System.Windows.Forms.TabControl
    Friend WithEvents SubModuleLandUseChange As System.Windows.Forms.TabPage
    ''' <summary>
    ''' Land use change and sequestration use the same layout of grid, remarks group, remarks box
    ''' and five buttons. Code written for one page can be mirrored on the other by swapping these
    ''' fields.
    ''' </summary>
    Friend WithEvents DataGridLandUseChange As System.Windows.Forms.DataGridView
    Friend WithEvents GroupBox28 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' A RichTextBox exposes plain Text and formatted Rtf. Which of the two is saved decides
    ''' whether remarks keep their formatting when reloaded.
    ''' </summary>
    Friend WithEvents txtLandUseChangeRemarks As System.Windows.Forms.RichTextBox
    Friend WithEvents Button135 As System.Windows.Forms.Button
    Friend WithEvents Button136 As System.Windows.Forms.Button
    Friend WithEvents Button137 As System.Windows.Forms.Button
    Friend WithEvents Button138 As System.Windows.Forms.Button
    Friend WithEvents Button139 As System.Windows.Forms.Button
    Friend WithEvents SubModuleSequestration As System.Windows.Forms.TabPage
    Friend WithEvents DataGridSequestration As System.Windows.Forms.DataGridView
    Friend WithEvents GroupBox29 As System.Windows.Forms.GroupBox
    Friend WithEvents txtSequestrationRemarks As System.Windows.Forms.RichTextBox
    Friend WithEvents Button140 As System.Windows.Forms.Button
    Friend WithEvents Button141 As System.Windows.Forms.Button
    Friend WithEvents Button142 As System.Windows.Forms.Button
    Friend WithEvents Button143 As System.Windows.Forms.Button
    Friend WithEvents Button144 As System.Windows.Forms.Button
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents GroupBox30 As System.Windows.Forms.GroupBox
    Friend WithEvents RichTextBox3 As System.Windows.Forms.RichTextBox
    Friend WithEvents Button145 As System.Windows.Forms.Button
    Friend WithEvents Button146 As System.Windows.Forms.Button
    Friend WithEvents TabControl6 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage29 As System.Windows.Forms.TabPage
    Friend WithEvents DataGridView17 As System.Windows.Forms.DataGridView
    ''' <summary>
    ''' Typed column fields let code reach cells through the column object rather than a position.
    ''' Reordering columns in the grid does not change which field points at which column.
    ''' </summary>
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GroupBox26 As System.Windows.Forms.GroupBox
    Friend WithEvents RichTextBox25 As System.Windows.Forms.RichTextBox
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents Button124 As System.Windows.Forms.Button
    Friend WithEvents Button125 As System.Windows.Forms.Button
    Friend WithEvents Button126 As System.Windows.Forms.Button
    Friend WithEvents Button127 As System.Windows.Forms.Button
    Friend WithEvents TabPage30 As System.Windows.Forms.TabPage
    Friend WithEvents DataGridView18 As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn9 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GroupBox25 As System.Windows.Forms.GroupBox
    Friend WithEvents RichTextBox35 As System.Windows.Forms.RichTextBox
    Friend WithEvents Button128 As System.Windows.Forms.Button
    Friend WithEvents Button129 As System.Windows.Forms.Button
    Friend WithEvents Button130 As System.Windows.Forms.Button
    Friend WithEvents Button131 As System.Windows.Forms.Button
    Friend WithEvents Button132 As System.Windows.Forms.Button
    Friend WithEvents Label122 As System.Windows.Forms.Label
    Friend WithEvents GroupBox27 As System.Windows.Forms.GroupBox
    Friend WithEvents RichTextBox21 As System.Windows.Forms.RichTextBox
    Friend WithEvents Button133 As System.Windows.Forms.Button
    Friend WithEvents Button134 As System.Windows.Forms.Button
    Friend WithEvents ModuleMitigation As System.Windows.Forms.TabPage
    Friend WithEvents Label123 As System.Windows.Forms.Label
    Friend WithEvents TabMitigation As System.Windows.Forms.TabControl
    Friend WithEvents SubModuleConstEquipMitigation As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox31 As System.Windows.Forms.GroupBox
    Friend WithEvents txtConstEquipMitigationRemarks As System.Windows.Forms.RichTextBox
    Friend WithEvents Button147 As System.Windows.Forms.Button
    Friend WithEvents GroupBox63 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox68 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' The percent reduction arrives as a string. Under Option Strict it needs an explicit
    ''' conversion, and CDbl on an empty box throws InvalidCastException. Double.TryParse returns
    ''' False for "" or text such as "abc" instead of throwing.
    ''' </summary>
    Friend WithEvents txtCleanPavedRoadPercentReduction As System.Windows.Forms.TextBox
    Friend WithEvents Label38 As System.Windows.Forms.Label
    ''' <summary>
    ''' Checked is a Boolean, so it can gate use of the percent reduction box without any
    ''' conversion.
    ''' </summary>
    Friend WithEvents chkCleanPavedRoadCheck As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox66 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' This box has no companion text field among these declarations. Only its Checked state is
    ''' available from this group.
    ''' </summary>
    Friend WithEvents chkWaterExposedAreaCheck As System.Windows.Forms.CheckBox

End Class
