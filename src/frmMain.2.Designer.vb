Partial Class frmMain
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart2()
        Me.DataGridViewComboBoxColumn3 = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.TextBox13 = New System.Windows.Forms.TextBox()
        Me.TextBox14 = New System.Windows.Forms.TextBox()
        Me.TextBox15 = New System.Windows.Forms.TextBox()
        Me.TextBox17 = New System.Windows.Forms.TextBox()
        Me.TextBox18 = New System.Windows.Forms.TextBox()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.Button117 = New System.Windows.Forms.Button()
        Me.GroupBox24 = New System.Windows.Forms.GroupBox()
        Me.RichTextBox20 = New System.Windows.Forms.RichTextBox()
        Me.Button118 = New System.Windows.Forms.Button()
        Me.Button119 = New System.Windows.Forms.Button()
        Me.Button120 = New System.Windows.Forms.Button()
        Me.Button121 = New System.Windows.Forms.Button()
        Me.Button122 = New System.Windows.Forms.Button()
        Me.Button123 = New System.Windows.Forms.Button()
        Me.OpenFileDialog = New System.Windows.Forms.OpenFileDialog()
        Me.TabControl6 = New System.Windows.Forms.TabControl()
        Me.TabPage29 = New System.Windows.Forms.TabPage()
        Me.DataGridView17 = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GroupBox26 = New System.Windows.Forms.GroupBox()
        Me.RichTextBox25 = New System.Windows.Forms.RichTextBox()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.Button124 = New System.Windows.Forms.Button()
        Me.Button125 = New System.Windows.Forms.Button()
        Me.Button126 = New System.Windows.Forms.Button()
        Me.Button127 = New System.Windows.Forms.Button()
        Me.TabPage30 = New System.Windows.Forms.TabPage()
        Me.DataGridView18 = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GroupBox25 = New System.Windows.Forms.GroupBox()
        Me.RichTextBox35 = New System.Windows.Forms.RichTextBox()
        Me.Button128 = New System.Windows.Forms.Button()
        Me.Button129 = New System.Windows.Forms.Button()
        Me.Button130 = New System.Windows.Forms.Button()
        Me.Button131 = New System.Windows.Forms.Button()
        Me.Button132 = New System.Windows.Forms.Button()
        Me.Label122 = New System.Windows.Forms.Label()
        Me.GroupBox27 = New System.Windows.Forms.GroupBox()
        Me.RichTextBox21 = New System.Windows.Forms.RichTextBox()
        Me.Button133 = New System.Windows.Forms.Button()
        Me.Button134 = New System.Windows.Forms.Button()
        Me.Button11 = New System.Windows.Forms.Button()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.RichTextBox2 = New System.Windows.Forms.RichTextBox()
        Me.Button14 = New System.Windows.Forms.Button()
        Me.Button15 = New System.Windows.Forms.Button()
        Me.Button51 = New System.Windows.Forms.Button()
        Me.Button159 = New System.Windows.Forms.Button()
        Me.DataGridView2 = New System.Windows.Forms.DataGridView()
        Me.Column1 = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.Column2 = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.Column3 = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.Column4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Button161 = New System.Windows.Forms.Button()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.CascadeDefaultsCheckbox = New System.Windows.Forms.CheckBox()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar()
        Me.DataGridViewTextBoxColumn17 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn18 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn19 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn20 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn21 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn22 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn23 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn24 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn25 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn26 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn27 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn28 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn29 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn30 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn31 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn32 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn33 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn34 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn35 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn36 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn37 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn38 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn39 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn40 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn41 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn42 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn43 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn44 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn45 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn46 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn47 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn48 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn49 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn50 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn51 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn52 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn53 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn54 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn55 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn56 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn57 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn58 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn59 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn60 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn61 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn62 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn63 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn64 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn65 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn66 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn67 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn68 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn69 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn70 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn71 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn72 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn73 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn74 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn75 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn76 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn77 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn78 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn79 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn80 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn81 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn82 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn83 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn84 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn85 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn86 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn87 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn88 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn89 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn90 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn91 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn92 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn93 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn94 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn95 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn96 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn97 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn98 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn99 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn100 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn101 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn102 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn103 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn104 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn105 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn106 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn107 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn108 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn109 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn110 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn111 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn112 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn113 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn114 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn115 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn116 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn117 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn118 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn119 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn120 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn121 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn122 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn123 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn124 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn125 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn126 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn127 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn128 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn129 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn130 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn131 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn132 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn133 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn134 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn135 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn136 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn137 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn138 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn139 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn140 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn141 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn142 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn143 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn144 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn145 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn146 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn147 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn148 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn149 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.lblWaitMessage = New System.Windows.Forms.Label()
        Me.SaveFileDialog = New System.Windows.Forms.SaveFileDialog()
        Me.NewToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OpenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PrintToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PrintPreviewToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuStrip1.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        Me.Tab.SuspendLayout()
        Me.ModuleProjectCharacteristics.SuspendLayout()
        Me.GroupBox39.SuspendLayout()
        CType(Me.DataGridPollutants, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox55.SuspendLayout()
        Me.GroupBox56.SuspendLayout()
        Me.GroupBox57.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ModuleLandUse.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.DataGridLandUse, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ModuleConstruction.SuspendLayout()
        Me.TabConstruction.SuspendLayout()
        Me.SubModuleConstructionPhase.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        CType(Me.DataGridConstructionPhase, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SubModuleOffRoadEquipment.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        CType(Me.DataGridOffRoadEquipment, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SubModuleGrading.SuspendLayout()
        Me.GroupBox11.SuspendLayout()
        CType(Me.DataGridGrading, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SubModuleDemolition.SuspendLayout()
        Me.GroupBox10.SuspendLayout()
        CType(Me.DataGridDemolition, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SubModuleTripsAndVMT.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        CType(Me.DataGridTripsAndVMT, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SubModuleOnRoadDust.SuspendLayout()
        Me.GroupBox9.SuspendLayout()
        CType(Me.DataGridOnRoadDust, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SubModuleArchitecturalCoating.SuspendLayout()
        Me.GroupBox12.SuspendLayout()
        CType(Me.DataGridArchitecturalCoating, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ModuleMobile.SuspendLayout()
        Me.TabMobile.SuspendLayout()
        Me.SubModuleVehicleTrips.SuspendLayout()
        Me.GroupBox13.SuspendLayout()
        CType(Me.DataGridVehicleTrips, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SubModuleVehicleEF.SuspendLayout()
        Me.TabVehicleEF.SuspendLayout()
        Me.SubModuleVehicleEFAnnual.SuspendLayout()
        Me.GroupBox15.SuspendLayout()
        CType(Me.DataGridVehicleEFAnnual, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SubModuleVehicleEFSummer.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        CType(Me.DataGridVehicleEFSummer, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SubModuleVehicleEFWinter.SuspendLayout()
        Me.GroupBox17.SuspendLayout()
        CType(Me.DataGridVehicleEFWinter, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SubModuleFleetMix.SuspendLayout()
        Me.GroupBox76.SuspendLayout()
        CType(Me.DataGridFleetMix, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SubModuleRoadDust.SuspendLayout()
        Me.GroupBoxCARBUnpavedRoadDust.SuspendLayout()
        Me.GroupBoxUnpavedRoadDust.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.GroupBox14.SuspendLayout()
        Me.ModuleArea.SuspendLayout()
        Me.TabArea.SuspendLayout()
        Me.SubModuleWoodstoves.SuspendLayout()
        CType(Me.DataGridFireplaces, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox16.SuspendLayout()
        CType(Me.DataGridWoodstoves, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SubModuleConsumerProducts.SuspendLayout()
        Me.GroupBox81.SuspendLayout()
        Me.GroupBox80.SuspendLayout()
        Me.GroupBox18.SuspendLayout()
        Me.GroupBox19.SuspendLayout()
        Me.SubModuleAreaCoating.SuspendLayout()
        Me.GroupBox20.SuspendLayout()
        Me.GroupBox82.SuspendLayout()
        Me.GroupBox61.SuspendLayout()
        Me.GroupBox58.SuspendLayout()
        Me.GroupBox60.SuspendLayout()
        Me.GroupBox59.SuspendLayout()
        Me.GroupBox72.SuspendLayout()
        Me.SubModuleLandscapeEquipment.SuspendLayout()
        Me.GroupBox54.SuspendLayout()
        Me.GroupBox73.SuspendLayout()
        Me.ModuleEnergyUse.SuspendLayout()
        Me.GroupBox21.SuspendLayout()
        CType(Me.DataGridEnergyUse, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ModuleWater.SuspendLayout()
        Me.GroupBox22.SuspendLayout()
        CType(Me.DataGridWater, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ModuleSolidWaste.SuspendLayout()
        CType(Me.DataGridSolidWaste, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox23.SuspendLayout()
        Me.ModuleOperationalOffRoadEquipment.SuspendLayout()
        Me.GroupBox75.SuspendLayout()
        CType(Me.DataGridOperationalOffRoadEquipment, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ModuleOperationalStationarySources.SuspendLayout()
        Me.TabOperationalStationarySources.SuspendLayout()
        Me.SubModuleStationaryGeneratorsPumpsUse.SuspendLayout()
        Me.GroupBox77.SuspendLayout()
        CType(Me.DataGridStationaryGeneratorsPumpsUse, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SubModuleStationaryGeneratorsPumpsEF.SuspendLayout()
        Me.GroupBox74.SuspendLayout()
        CType(Me.DataGridStationaryGeneratorsPumpsEF, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SubModuleStationaryBoilersUse.SuspendLayout()
        Me.GroupBox78.SuspendLayout()
        CType(Me.DataGridStationaryBoilersUse, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SubModuleStationaryBoilersEF.SuspendLayout()
        Me.GroupBox83.SuspendLayout()
        CType(Me.DataGridStationaryBoilersEF, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SubModuleStationaryUserDefined.SuspendLayout()
        Me.GroupBox79.SuspendLayout()
        CType(Me.DataGridStationaryUserDefined, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ModuleVegetation.SuspendLayout()
        Me.TabVegetation.SuspendLayout()
        Me.SubModuleLandUseChange.SuspendLayout()
        CType(Me.DataGridLandUseChange, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox28.SuspendLayout()
        Me.SubModuleSequestration.SuspendLayout()
        CType(Me.DataGridSequestration, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox29.SuspendLayout()
        Me.GroupBox30.SuspendLayout()
        Me.ModuleMitigation.SuspendLayout()
        Me.TabMitigation.SuspendLayout()
        Me.SubModuleConstEquipMitigation.SuspendLayout()
        Me.GroupBox31.SuspendLayout()
        Me.GroupBox63.SuspendLayout()
        Me.GroupBox68.SuspendLayout()
        Me.GroupBox66.SuspendLayout()
        Me.GroupBox67.SuspendLayout()
        Me.GroupBox65.SuspendLayout()
        Me.GroupBox64.SuspendLayout()
        Me.GroupBox62.SuspendLayout()
        CType(Me.DataGridConstEquipMitigation, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SubModuleTraffic.SuspendLayout()
        Me.TabTraffic.SuspendLayout()
        Me.SubModuleLandUseMitigation.SuspendLayout()
        Me.GroupBox51.SuspendLayout()
        Me.GroupBox50.SuspendLayout()
        Me.GroupBox49.SuspendLayout()
        Me.GroupBox48.SuspendLayout()
        Me.GroupBox37.SuspendLayout()
        Me.SubModuleCommuteMitigation.SuspendLayout()
        Me.GroupBox70.SuspendLayout()
        Me.GroupBox53.SuspendLayout()
        Me.GroupBox38.SuspendLayout()
        Me.SubModuleAreaMitigation.SuspendLayout()
        Me.GroupBox32.SuspendLayout()
        Me.GroupBox42.SuspendLayout()
        Me.GroupBox41.SuspendLayout()
        Me.GroupBox40.SuspendLayout()
        Me.GroupBox33.SuspendLayout()
        Me.SubModuleEnergyMitigation.SuspendLayout()
        Me.GroupBox36.SuspendLayout()
        Me.GroupBox44.SuspendLayout()
        CType(Me.DataGridApplianceMitigation, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox43.SuspendLayout()
        Me.GroupBox34.SuspendLayout()
        Me.SubModuleWaterMitigation.SuspendLayout()
        Me.GroupBox52.SuspendLayout()
        Me.GroupBox35.SuspendLayout()
        Me.GroupBox47.SuspendLayout()
        Me.GroupBox46.SuspendLayout()
        Me.GroupBox45.SuspendLayout()
        Me.SubModuleWasteMitigation.SuspendLayout()
        Me.GroupBox71.SuspendLayout()
        Me.GroupBox69.SuspendLayout()
        Me.ModuleReporting.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox24.SuspendLayout()
        Me.TabControl6.SuspendLayout()
        Me.TabPage29.SuspendLayout()
        CType(Me.DataGridView17, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox26.SuspendLayout()
        Me.TabPage30.SuspendLayout()
        CType(Me.DataGridView18, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox25.SuspendLayout()
        Me.GroupBox27.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(148, 6)
        '
        'PrintSetupToolStripMenuItem
        '
        Me.PrintSetupToolStripMenuItem.Name = "PrintSetupToolStripMenuItem"
        Me.PrintSetupToolStripMenuItem.Size = New System.Drawing.Size(151, 22)
        Me.PrintSetupToolStripMenuItem.Text = "Print Setup"
        '
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        Me.ToolStripSeparator5.Size = New System.Drawing.Size(148, 6)
        '
        'ProjectCharacteristicsToolStripMenuItem
        '
        Me.ProjectCharacteristicsToolStripMenuItem.ForeColor = System.Drawing.Color.White
        Me.ProjectCharacteristicsToolStripMenuItem.Name = "ProjectCharacteristicsToolStripMenuItem"
        Me.ProjectCharacteristicsToolStripMenuItem.Size = New System.Drawing.Size(168, 20)
        Me.ProjectCharacteristicsToolStripMenuItem.Text = "Project Characteristics"
        '
        'LandUseToolStripMenuItem
        '
        Me.LandUseToolStripMenuItem.ForeColor = System.Drawing.Color.White
        Me.LandUseToolStripMenuItem.Name = "LandUseToolStripMenuItem"
        Me.LandUseToolStripMenuItem.Size = New System.Drawing.Size(78, 20)
        Me.LandUseToolStripMenuItem.Text = "Land Use"
        '
        'ConstructionToolStripMenuItem
        '
        Me.ConstructionToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ConstructionPhaseToolStripMenuItem, Me.OffRoadEquipmentToolStripMenuItem, Me.GradingToolStripMenuItem, Me.DemolitionToolStripMenuItem, Me.TripsAndVMTToolStripMenuItem, Me.OnRoadDustToolStripMenuItem, Me.ArchitecturalCoatingToolStripMenuItem})
        Me.ConstructionToolStripMenuItem.ForeColor = System.Drawing.Color.White
        Me.ConstructionToolStripMenuItem.Name = "ConstructionToolStripMenuItem"
        Me.ConstructionToolStripMenuItem.Size = New System.Drawing.Size(101, 20)
        Me.ConstructionToolStripMenuItem.Text = "Construction"
        '
        'ConstructionPhaseToolStripMenuItem
        '
        Me.ConstructionPhaseToolStripMenuItem.Name = "ConstructionPhaseToolStripMenuItem"
        Me.ConstructionPhaseToolStripMenuItem.Size = New System.Drawing.Size(266, 22)
        Me.ConstructionPhaseToolStripMenuItem.Text = "Construction Phase"
        '
        'OffRoadEquipmentToolStripMenuItem
        '
        Me.OffRoadEquipmentToolStripMenuItem.Name = "OffRoadEquipmentToolStripMenuItem"
        Me.OffRoadEquipmentToolStripMenuItem.Size = New System.Drawing.Size(266, 22)
        Me.OffRoadEquipmentToolStripMenuItem.Text = "Off-Road Equipment"
        '
        'GradingToolStripMenuItem
        '
        Me.GradingToolStripMenuItem.Name = "GradingToolStripMenuItem"
        Me.GradingToolStripMenuItem.Size = New System.Drawing.Size(266, 22)
        Me.GradingToolStripMenuItem.Text = "Dust from Material Movement"
        '
        'DemolitionToolStripMenuItem
        '
        Me.DemolitionToolStripMenuItem.Name = "DemolitionToolStripMenuItem"
        Me.DemolitionToolStripMenuItem.Size = New System.Drawing.Size(266, 22)
        Me.DemolitionToolStripMenuItem.Text = "Demolition"
        '
        'TripsAndVMTToolStripMenuItem
        '
        Me.TripsAndVMTToolStripMenuItem.Name = "TripsAndVMTToolStripMenuItem"
        Me.TripsAndVMTToolStripMenuItem.Size = New System.Drawing.Size(266, 22)
        Me.TripsAndVMTToolStripMenuItem.Text = "Trips and VMT"
        '
        'OnRoadDustToolStripMenuItem
        '
        Me.OnRoadDustToolStripMenuItem.Name = "OnRoadDustToolStripMenuItem"
        Me.OnRoadDustToolStripMenuItem.Size = New System.Drawing.Size(266, 22)
        Me.OnRoadDustToolStripMenuItem.Text = "On-Road Fugitive Dust"
        '
        'ArchitecturalCoatingToolStripMenuItem
        '
        Me.ArchitecturalCoatingToolStripMenuItem.Name = "ArchitecturalCoatingToolStripMenuItem"
        Me.ArchitecturalCoatingToolStripMenuItem.Size = New System.Drawing.Size(266, 22)
        Me.ArchitecturalCoatingToolStripMenuItem.Text = "Architectural Coatings"
        '
        'MobileToolStripMenuItem
        '
        Me.MobileToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MobileToolStripMenuItem1, Me.AreaToolStripMenuItem1, Me.EnergyUseToolStripMenuItem, Me.WaterToolStripMenuItem, Me.SolidWasteToolStripMenuItem, Me.OperationalOffRoadEquipmentToolStripMenuItem, Me.OperationalStationarySourcesToolStripMenuItem})
        Me.MobileToolStripMenuItem.ForeColor = System.Drawing.Color.White
        Me.MobileToolStripMenuItem.Name = "MobileToolStripMenuItem"
        Me.MobileToolStripMenuItem.Size = New System.Drawing.Size(95, 20)
        Me.MobileToolStripMenuItem.Text = "Operational"
        '
        'MobileToolStripMenuItem1
        '
        Me.MobileToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.VehicleTripsToolStripMenuItem, Me.FleetMixToolStripMenuItem, Me.VehicleEFToolStripMenuItem, Me.RoadDustToolStripMenuItem})
        Me.MobileToolStripMenuItem1.Name = "MobileToolStripMenuItem1"
        Me.MobileToolStripMenuItem1.Size = New System.Drawing.Size(222, 22)
        Me.MobileToolStripMenuItem1.Text = "Mobile"
        '
        'VehicleTripsToolStripMenuItem
        '
        Me.VehicleTripsToolStripMenuItem.Name = "VehicleTripsToolStripMenuItem"
        Me.VehicleTripsToolStripMenuItem.Size = New System.Drawing.Size(190, 22)
        Me.VehicleTripsToolStripMenuItem.Text = "Vehicle Trips"
        '
        'FleetMixToolStripMenuItem
        '
        Me.FleetMixToolStripMenuItem.Name = "FleetMixToolStripMenuItem"
        Me.FleetMixToolStripMenuItem.Size = New System.Drawing.Size(190, 22)
        Me.FleetMixToolStripMenuItem.Text = "Fleet Mix"
        '
        'VehicleEFToolStripMenuItem
        '
        Me.VehicleEFToolStripMenuItem.Name = "VehicleEFToolStripMenuItem"
        Me.VehicleEFToolStripMenuItem.Size = New System.Drawing.Size(190, 22)
        Me.VehicleEFToolStripMenuItem.Text = "Vehicle Emissions"
        '
        'RoadDustToolStripMenuItem
        '
        Me.RoadDustToolStripMenuItem.Name = "RoadDustToolStripMenuItem"
        Me.RoadDustToolStripMenuItem.Size = New System.Drawing.Size(190, 22)
        Me.RoadDustToolStripMenuItem.Text = "Road Dust"
        '
        'AreaToolStripMenuItem1
        '
        Me.AreaToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.WoodstovesToolStripMenuItem, Me.ConsumerProductsToolStripMenuItem, Me.AreaCoatingToolStripMenuItem, Me.LandscapeEquipmentToolStripMenuItem})
        Me.AreaToolStripMenuItem1.Name = "AreaToolStripMenuItem1"
        Me.AreaToolStripMenuItem1.Size = New System.Drawing.Size(222, 22)
        Me.AreaToolStripMenuItem1.Text = "Area"
        '
        'WoodstovesToolStripMenuItem
        '
        Me.WoodstovesToolStripMenuItem.Name = "WoodstovesToolStripMenuItem"
        Me.WoodstovesToolStripMenuItem.Size = New System.Drawing.Size(219, 22)
        Me.WoodstovesToolStripMenuItem.Text = "Hearths"
        '
        'ConsumerProductsToolStripMenuItem
        '
        Me.ConsumerProductsToolStripMenuItem.Name = "ConsumerProductsToolStripMenuItem"
        Me.ConsumerProductsToolStripMenuItem.Size = New System.Drawing.Size(219, 22)
        Me.ConsumerProductsToolStripMenuItem.Text = "Consumer Products"
        '
        'AreaCoatingToolStripMenuItem
        '
        Me.AreaCoatingToolStripMenuItem.Name = "AreaCoatingToolStripMenuItem"
        Me.AreaCoatingToolStripMenuItem.Size = New System.Drawing.Size(219, 22)
        Me.AreaCoatingToolStripMenuItem.Text = "Architectural Coatings"
        '
        'LandscapeEquipmentToolStripMenuItem
        '
        Me.LandscapeEquipmentToolStripMenuItem.Name = "LandscapeEquipmentToolStripMenuItem"
        Me.LandscapeEquipmentToolStripMenuItem.Size = New System.Drawing.Size(219, 22)
        Me.LandscapeEquipmentToolStripMenuItem.Text = "Landscape Equipment"
        '
        'EnergyUseToolStripMenuItem
        '
        Me.EnergyUseToolStripMenuItem.Name = "EnergyUseToolStripMenuItem"
        Me.EnergyUseToolStripMenuItem.Size = New System.Drawing.Size(222, 22)
        Me.EnergyUseToolStripMenuItem.Text = "Energy Use"
        '
        'WaterToolStripMenuItem
        '
        Me.WaterToolStripMenuItem.Name = "WaterToolStripMenuItem"
        Me.WaterToolStripMenuItem.Size = New System.Drawing.Size(222, 22)
        Me.WaterToolStripMenuItem.Text = "Water and Wastewater"
        '
        'SolidWasteToolStripMenuItem
        '
        Me.SolidWasteToolStripMenuItem.Name = "SolidWasteToolStripMenuItem"
        Me.SolidWasteToolStripMenuItem.Size = New System.Drawing.Size(222, 22)
        Me.SolidWasteToolStripMenuItem.Text = "Solid Waste"
        '
        'OperationalOffRoadEquipmentToolStripMenuItem
        '
        Me.OperationalOffRoadEquipmentToolStripMenuItem.Name = "OperationalOffRoadEquipmentToolStripMenuItem"
        Me.OperationalOffRoadEquipmentToolStripMenuItem.Size = New System.Drawing.Size(222, 22)
        Me.OperationalOffRoadEquipmentToolStripMenuItem.Text = "Off-Road Equipment"
        '
        'OperationalStationarySourcesToolStripMenuItem
        '
        Me.OperationalStationarySourcesToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.StationaryGeneratorsPumpsUseToolStripMenuItem, Me.StationaryGeneratorsPumpsToolStripMenuItem, Me.StationaryBoilersUseToolStripMenuItem, Me.StationaryBoilersToolStripMenuItem, Me.UserDefinedToolStripMenuItem})
        Me.OperationalStationarySourcesToolStripMenuItem.Name = "OperationalStationarySourcesToolStripMenuItem"
        Me.OperationalStationarySourcesToolStripMenuItem.Size = New System.Drawing.Size(222, 22)
        Me.OperationalStationarySourcesToolStripMenuItem.Text = "Stationary Sources"
        '
        'StationaryGeneratorsPumpsUseToolStripMenuItem
        '
        Me.StationaryGeneratorsPumpsUseToolStripMenuItem.Name = "StationaryGeneratorsPumpsUseToolStripMenuItem"
        Me.StationaryGeneratorsPumpsUseToolStripMenuItem.Size = New System.Drawing.Size(329, 22)
        Me.StationaryGeneratorsPumpsUseToolStripMenuItem.Text = "Emergency Generators and Fire Pumps"
        '
        'StationaryGeneratorsPumpsToolStripMenuItem
        '
        Me.StationaryGeneratorsPumpsToolStripMenuItem.Name = "StationaryGeneratorsPumpsToolStripMenuItem"
        Me.StationaryGeneratorsPumpsToolStripMenuItem.Size = New System.Drawing.Size(329, 22)
        Me.StationaryGeneratorsPumpsToolStripMenuItem.Text = "Generators / Pumps EF"
        '
        'StationaryBoilersUseToolStripMenuItem
        '
        Me.StationaryBoilersUseToolStripMenuItem.Name = "StationaryBoilersUseToolStripMenuItem"
        Me.StationaryBoilersUseToolStripMenuItem.Size = New System.Drawing.Size(329, 22)
        Me.StationaryBoilersUseToolStripMenuItem.Text = "Process Boilers"
        '
        'StationaryBoilersToolStripMenuItem
        '
        Me.StationaryBoilersToolStripMenuItem.Name = "StationaryBoilersToolStripMenuItem"
        Me.StationaryBoilersToolStripMenuItem.Size = New System.Drawing.Size(329, 22)
        Me.StationaryBoilersToolStripMenuItem.Text = "Boilers EF"
        '
        'UserDefinedToolStripMenuItem
        '
        Me.UserDefinedToolStripMenuItem.Name = "UserDefinedToolStripMenuItem"
        Me.UserDefinedToolStripMenuItem.Size = New System.Drawing.Size(329, 22)
        Me.UserDefinedToolStripMenuItem.Text = "User Defined"
        '
        'MitigationToolStripMenuItem
        '
        Me.MitigationToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ConstEquipMitigationToolStripMenuItem, Me.TrafficMitigationToolStripMenuItem, Me.AreaMitigationToolStripMenuItem, Me.EnergyMitigationToolStripMenuItem, Me.WaterMitigationToolStripMenuItem, Me.WasteMitigationToolStripMenuItem})
        Me.MitigationToolStripMenuItem.ForeColor = System.Drawing.Color.White
        Me.MitigationToolStripMenuItem.Name = "MitigationToolStripMenuItem"
        Me.MitigationToolStripMenuItem.Size = New System.Drawing.Size(83, 20)
        Me.MitigationToolStripMenuItem.Text = "Mitigation"
        '
        'ConstEquipMitigationToolStripMenuItem
        '
        Me.ConstEquipMitigationToolStripMenuItem.Name = "ConstEquipMitigationToolStripMenuItem"
        Me.ConstEquipMitigationToolStripMenuItem.Size = New System.Drawing.Size(224, 22)
        Me.ConstEquipMitigationToolStripMenuItem.Text = "Construction Mitigation"
        '
        'TrafficMitigationToolStripMenuItem
        '
        Me.TrafficMitigationToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.LandUseMitigationToolStripMenuItem, Me.CommuteMitigationToolStripMenuItem})
        Me.TrafficMitigationToolStripMenuItem.Name = "TrafficMitigationToolStripMenuItem"
        Me.TrafficMitigationToolStripMenuItem.Size = New System.Drawing.Size(224, 22)
        Me.TrafficMitigationToolStripMenuItem.Text = "Traffic Mitigation"
        '
        'LandUseMitigationToolStripMenuItem
        '
        Me.LandUseMitigationToolStripMenuItem.Name = "LandUseMitigationToolStripMenuItem"
        Me.LandUseMitigationToolStripMenuItem.Size = New System.Drawing.Size(282, 22)
        Me.LandUseMitigationToolStripMenuItem.Text = "Land Use and Site Enhancement"
        '
        'CommuteMitigationToolStripMenuItem
        '
        Me.CommuteMitigationToolStripMenuItem.Name = "CommuteMitigationToolStripMenuItem"
        Me.CommuteMitigationToolStripMenuItem.Size = New System.Drawing.Size(282, 22)
        Me.CommuteMitigationToolStripMenuItem.Text = "Commute"
        '
        'AreaMitigationToolStripMenuItem
        '
        Me.AreaMitigationToolStripMenuItem.Name = "AreaMitigationToolStripMenuItem"
        Me.AreaMitigationToolStripMenuItem.Size = New System.Drawing.Size(224, 22)
        Me.AreaMitigationToolStripMenuItem.Text = "Area Mitigation"
        '
        'EnergyMitigationToolStripMenuItem
        '
        Me.EnergyMitigationToolStripMenuItem.Name = "EnergyMitigationToolStripMenuItem"
        Me.EnergyMitigationToolStripMenuItem.Size = New System.Drawing.Size(224, 22)
        Me.EnergyMitigationToolStripMenuItem.Text = "Energy Mitigation"
        '
        'WaterMitigationToolStripMenuItem
        '
        Me.WaterMitigationToolStripMenuItem.Name = "WaterMitigationToolStripMenuItem"
        Me.WaterMitigationToolStripMenuItem.Size = New System.Drawing.Size(224, 22)
        Me.WaterMitigationToolStripMenuItem.Text = "Water Mitigation"
        '
        'WasteMitigationToolStripMenuItem
        '
        Me.WasteMitigationToolStripMenuItem.Name = "WasteMitigationToolStripMenuItem"
        Me.WasteMitigationToolStripMenuItem.Size = New System.Drawing.Size(224, 22)
        Me.WasteMitigationToolStripMenuItem.Text = "Waste Mitigation"
        '
        'MenuStrip1
        '
        Me.MenuStrip1.BackColor = System.Drawing.Color.OliveDrab
        Me.MenuStrip1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CalEEModToolStripMenuItem, Me.ProjectCharacteristicsToolStripMenuItem, Me.LandUseToolStripMenuItem, Me.ConstructionToolStripMenuItem, Me.MobileToolStripMenuItem, Me.VegetationToolStripMenuItem, Me.MitigationToolStripMenuItem, Me.ReportingToolStripMenuItem, Me.HelpToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Padding = New System.Windows.Forms.Padding(8, 2, 0, 2)
        Me.MenuStrip1.Size = New System.Drawing.Size(1244, 24)
        Me.MenuStrip1.TabIndex = 0
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'CalEEModToolStripMenuItem
        '
        Me.CalEEModToolStripMenuItem.CheckOnClick = True
        Me.CalEEModToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NewProjectToolStripMenuItem, Me.OpenProjectToolStripMenuItem, Me.SaveToolStripMenuItem, Me.SaveAsToolStripMenuItem, Me.ExitToolStripMenuItem, Me.ImportToolStripMenuItem})
        Me.CalEEModToolStripMenuItem.ForeColor = System.Drawing.Color.White
        Me.CalEEModToolStripMenuItem.Name = "CalEEModToolStripMenuItem"
        Me.CalEEModToolStripMenuItem.Size = New System.Drawing.Size(56, 20)
        Me.CalEEModToolStripMenuItem.Text = "Home"
        '
        'NewProjectToolStripMenuItem
        '
        Me.NewProjectToolStripMenuItem.Name = "NewProjectToolStripMenuItem"
        Me.NewProjectToolStripMenuItem.Size = New System.Drawing.Size(158, 22)
        Me.NewProjectToolStripMenuItem.Text = "New Project"
        '
        'OpenProjectToolStripMenuItem
        '
        Me.OpenProjectToolStripMenuItem.Name = "OpenProjectToolStripMenuItem"
        Me.OpenProjectToolStripMenuItem.Size = New System.Drawing.Size(158, 22)
        Me.OpenProjectToolStripMenuItem.Text = "Open Project"
        '
        'SaveToolStripMenuItem
        '
        Me.SaveToolStripMenuItem.Name = "SaveToolStripMenuItem"
        Me.SaveToolStripMenuItem.Size = New System.Drawing.Size(158, 22)
        Me.SaveToolStripMenuItem.Text = "Save"
        '
        'SaveAsToolStripMenuItem
        '
        Me.SaveAsToolStripMenuItem.Name = "SaveAsToolStripMenuItem"
        Me.SaveAsToolStripMenuItem.Size = New System.Drawing.Size(158, 22)
        Me.SaveAsToolStripMenuItem.Text = "Save as"
        '
        'ExitToolStripMenuItem
        '
        Me.ExitToolStripMenuItem.Name = "ExitToolStripMenuItem"
        Me.ExitToolStripMenuItem.Size = New System.Drawing.Size(158, 22)
        Me.ExitToolStripMenuItem.Text = "Exit"
        '
        'ImportToolStripMenuItem
        '
        Me.ImportToolStripMenuItem.Name = "ImportToolStripMenuItem"
        Me.ImportToolStripMenuItem.Size = New System.Drawing.Size(158, 22)
        Me.ImportToolStripMenuItem.Text = "Import"
        Me.ImportToolStripMenuItem.Visible = False
        '
        'VegetationToolStripMenuItem
        '
        Me.VegetationToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.LandUseChangeToolStripMenuItem, Me.SequestrationToolStripMenuItem})
        Me.VegetationToolStripMenuItem.ForeColor = System.Drawing.Color.White
        Me.VegetationToolStripMenuItem.Name = "VegetationToolStripMenuItem"
        Me.VegetationToolStripMenuItem.Size = New System.Drawing.Size(89, 20)
        Me.VegetationToolStripMenuItem.Text = "Vegetation"
        '
        'LandUseChangeToolStripMenuItem
        '
        Me.LandUseChangeToolStripMenuItem.Name = "LandUseChangeToolStripMenuItem"
        Me.LandUseChangeToolStripMenuItem.Size = New System.Drawing.Size(185, 22)
        Me.LandUseChangeToolStripMenuItem.Text = "Land Use Change"
        '
        'SequestrationToolStripMenuItem
        '
        Me.SequestrationToolStripMenuItem.Name = "SequestrationToolStripMenuItem"
        Me.SequestrationToolStripMenuItem.Size = New System.Drawing.Size(185, 22)
        Me.SequestrationToolStripMenuItem.Text = "Sequestration"
        '
        'ReportingToolStripMenuItem
        '
        Me.ReportingToolStripMenuItem.ForeColor = System.Drawing.Color.White
        Me.ReportingToolStripMenuItem.Name = "ReportingToolStripMenuItem"
        Me.ReportingToolStripMenuItem.Size = New System.Drawing.Size(82, 20)
        Me.ReportingToolStripMenuItem.Text = "Reporting"
        '
        'HelpToolStripMenuItem
        '
        Me.HelpToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.HelpOnTheCurrentPageToolStripMenuItem, Me.AboutToolStripMenuItem})
        Me.HelpToolStripMenuItem.ForeColor = System.Drawing.Color.White
        Me.HelpToolStripMenuItem.Name = "HelpToolStripMenuItem"
        Me.HelpToolStripMenuItem.Size = New System.Drawing.Size(48, 20)
        Me.HelpToolStripMenuItem.Text = "Help"
        '
        'HelpOnTheCurrentPageToolStripMenuItem
        '
        Me.HelpOnTheCurrentPageToolStripMenuItem.Name = "HelpOnTheCurrentPageToolStripMenuItem"
        Me.HelpOnTheCurrentPageToolStripMenuItem.Size = New System.Drawing.Size(238, 22)
        Me.HelpOnTheCurrentPageToolStripMenuItem.Text = "&Help On the Current Page"
        '
        'AboutToolStripMenuItem
        '
        Me.AboutToolStripMenuItem.Name = "AboutToolStripMenuItem"
        Me.AboutToolStripMenuItem.Size = New System.Drawing.Size(238, 22)
        Me.AboutToolStripMenuItem.Text = "About..."
        '
        'GroupBox8
        '
        Me.GroupBox8.Controls.Add(Me.RichTextBox6)
        Me.GroupBox8.Location = New System.Drawing.Point(6, 539)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(1004, 98)
        Me.GroupBox8.TabIndex = 44
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "Remarks"
        '
        'RichTextBox6
        '
        Me.RichTextBox6.Location = New System.Drawing.Point(6, 19)
        Me.RichTextBox6.Name = "RichTextBox6"
        Me.RichTextBox6.Size = New System.Drawing.Size(992, 71)
        Me.RichTextBox6.TabIndex = 32
        Me.RichTextBox6.Text = ""
        '
        'Button21
        '
        Me.Button21.Location = New System.Drawing.Point(750, 17)
        Me.Button21.Name = "Button21"
        Me.Button21.Size = New System.Drawing.Size(104, 26)
        Me.Button21.TabIndex = 42
        Me.Button21.Text = "Cancel"
        Me.Button21.UseVisualStyleBackColor = True
        '
        'Button22
        '
        Me.Button22.Location = New System.Drawing.Point(964, 539)
        Me.Button22.Name = "Button22"
        Me.Button22.Size = New System.Drawing.Size(35, 23)
        Me.Button22.TabIndex = 41
        Me.Button22.Text = ">"
        Me.Button22.UseVisualStyleBackColor = True
        '
        'Button23
        '
        Me.Button23.Location = New System.Drawing.Point(923, 539)
        Me.Button23.Name = "Button23"
        Me.Button23.Size = New System.Drawing.Size(35, 23)
        Me.Button23.TabIndex = 40
        Me.Button23.Text = "<"
        Me.Button23.UseVisualStyleBackColor = True
        '
        'Button24
        '
        Me.Button24.Location = New System.Drawing.Point(597, 17)
        Me.Button24.Name = "Button24"
        Me.Button24.Size = New System.Drawing.Size(104, 26)
        Me.Button24.TabIndex = 39
        Me.Button24.Text = "Import csv file"
        Me.Button24.UseVisualStyleBackColor = True
        '
        'Button25
        '
        Me.Button25.Location = New System.Drawing.Point(900, 17)
        Me.Button25.Name = "Button25"
        Me.Button25.Size = New System.Drawing.Size(104, 26)
        Me.Button25.TabIndex = 38
        Me.Button25.Text = "Reset to Default"
        Me.Button25.UseVisualStyleBackColor = True
        '
        'Tab
        '
        Me.Tab.Appearance = System.Windows.Forms.TabAppearance.Buttons
        Me.Tab.Controls.Add(Me.ModuleProjectCharacteristics)
        Me.Tab.Controls.Add(Me.ModuleLandUse)
        Me.Tab.Controls.Add(Me.ModuleConstruction)
        Me.Tab.Controls.Add(Me.ModuleMobile)
        Me.Tab.Controls.Add(Me.ModuleArea)
        Me.Tab.Controls.Add(Me.ModuleEnergyUse)
        Me.Tab.Controls.Add(Me.ModuleWater)
        Me.Tab.Controls.Add(Me.ModuleSolidWaste)
        Me.Tab.Controls.Add(Me.ModuleOperationalOffRoadEquipment)
        Me.Tab.Controls.Add(Me.ModuleOperationalStationarySources)
        Me.Tab.Controls.Add(Me.ModuleVegetation)
        Me.Tab.Controls.Add(Me.ModuleMitigation)
        Me.Tab.Controls.Add(Me.ModuleReporting)
        Me.Tab.Controls.Add(Me.ModuleHelp)
        Me.Tab.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Tab.ItemSize = New System.Drawing.Size(62, 20)
        Me.Tab.Location = New System.Drawing.Point(0, 30)
        Me.Tab.Margin = New System.Windows.Forms.Padding(4)
        Me.Tab.Name = "Tab"
        Me.Tab.SelectedIndex = 0
        Me.Tab.Size = New System.Drawing.Size(1236, 790)
        Me.Tab.TabIndex = 5
        '
        'ModuleProjectCharacteristics
        '
        Me.ModuleProjectCharacteristics.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.ModuleProjectCharacteristics.Controls.Add(Me.Button68)
        Me.ModuleProjectCharacteristics.Controls.Add(Me.Button155)
        Me.ModuleProjectCharacteristics.Controls.Add(Me.Button156)
        Me.ModuleProjectCharacteristics.Controls.Add(Me.GroupBox39)
        Me.ModuleProjectCharacteristics.Controls.Add(Me.GroupBox55)
        Me.ModuleProjectCharacteristics.Controls.Add(Me.ButtonProjectCharacteristicsNext)
        Me.ModuleProjectCharacteristics.Controls.Add(Me.Label103)
        Me.ModuleProjectCharacteristics.Controls.Add(Me.GroupBox56)
        Me.ModuleProjectCharacteristics.Controls.Add(Me.GroupBox57)
        Me.ModuleProjectCharacteristics.Controls.Add(Me.PictureBox2)
        Me.ModuleProjectCharacteristics.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.ModuleProjectCharacteristics.Font = New System.Drawing.Font("Verdana", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ModuleProjectCharacteristics.Location = New System.Drawing.Point(4, 24)
        Me.ModuleProjectCharacteristics.Margin = New System.Windows.Forms.Padding(4)
        Me.ModuleProjectCharacteristics.Name = "ModuleProjectCharacteristics"
        Me.ModuleProjectCharacteristics.Padding = New System.Windows.Forms.Padding(4)
        Me.ModuleProjectCharacteristics.Size = New System.Drawing.Size(1228, 762)
        Me.ModuleProjectCharacteristics.TabIndex = 14
        Me.ModuleProjectCharacteristics.Text = "ProjectCharacteristics"
        '
        'Button68
        '
        Me.Button68.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Button68.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button68.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Button68.Location = New System.Drawing.Point(908, 57)
        Me.Button68.Margin = New System.Windows.Forms.Padding(4)
        Me.Button68.Name = "Button68"
        Me.Button68.Size = New System.Drawing.Size(125, 32)
        Me.Button68.TabIndex = 55
        Me.Button68.Text = "Default"
        Me.Button68.UseVisualStyleBackColor = False
        '
        'Button155
        '
        Me.Button155.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Button155.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button155.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Button155.Location = New System.Drawing.Point(761, 57)
        Me.Button155.Margin = New System.Windows.Forms.Padding(4)
        Me.Button155.Name = "Button155"
        Me.Button155.Size = New System.Drawing.Size(125, 32)
        Me.Button155.TabIndex = 52
        Me.Button155.Text = "Import csv"
        Me.Button155.UseVisualStyleBackColor = False
        '
        'Button156
        '
        Me.Button156.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Button156.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button156.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Button156.Location = New System.Drawing.Point(1055, 57)
        Me.Button156.Margin = New System.Windows.Forms.Padding(4)
        Me.Button156.Name = "Button156"
        Me.Button156.Size = New System.Drawing.Size(125, 32)
        Me.Button156.TabIndex = 53
        Me.Button156.Text = "Undo"
        Me.Button156.UseVisualStyleBackColor = False
        '
        'GroupBox39
        '
        Me.GroupBox39.Controls.Add(Me.btnClearAllPollutants)
        Me.GroupBox39.Controls.Add(Me.DataGridPollutants)
        Me.GroupBox39.Controls.Add(Me.btnSelectAllPollutants)
        Me.GroupBox39.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox39.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox39.Location = New System.Drawing.Point(724, 95)
        Me.GroupBox39.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox39.Name = "GroupBox39"
        Me.GroupBox39.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox39.Size = New System.Drawing.Size(480, 536)
        Me.GroupBox39.TabIndex = 39
        Me.GroupBox39.TabStop = False
        Me.GroupBox39.Text = "Pollutants"
        '
        'btnClearAllPollutants
        '
        Me.btnClearAllPollutants.BackColor = System.Drawing.Color.LightSteelBlue
        Me.btnClearAllPollutants.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnClearAllPollutants.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btnClearAllPollutants.Location = New System.Drawing.Point(263, 23)
        Me.btnClearAllPollutants.Margin = New System.Windows.Forms.Padding(4)
        Me.btnClearAllPollutants.Name = "btnClearAllPollutants"
    End Sub

End Class
