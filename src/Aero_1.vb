Option Explicit On
Option Infer On
Imports System.Math
Imports System.Windows.Forms.DataVisualization.Charting
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Aero_1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' These TabPage references are private because they are declared with Dim at class level, and
    ''' they lack WithEvents, so no Handles clause can bind to their events. Each holds Nothing
    ''' until code assigns it. While one holds a page, that page object stays reachable even when it
    ''' is not in any TabControl's TabPages collection.
    ''' </summary>
    Dim TempTab_Atmosphere As System.Windows.Forms.TabPage
    Dim TempTab_Intake As System.Windows.Forms.TabPage
    Dim TempTab_Engine As System.Windows.Forms.TabPage
    Dim TempTab_Nozzle As System.Windows.Forms.TabPage
    Dim TempTab_NozzGeo As System.Windows.Forms.TabPage
    Dim TempTab_ThroatExit As System.Windows.Forms.TabPage
    Dim TempTab_Thrust As System.Windows.Forms.TabPage
    Dim TempTab_Shock As System.Windows.Forms.TabPage
    Dim TempTab_Wing As System.Windows.Forms.TabPage
    ''' <summary>
    ''' This reference is separate from the designer field Notes declared below. The two point to
    ''' the same page only after an explicit assignment.
    ''' </summary>
    Dim TempTab_Notes As System.Windows.Forms.TabPage

    ''''VARIABLES'''

    'Atmospheric Value
    Dim SL_Alt As Decimal 'Sea Level Altitude
    ''' <summary>
    ''' Every Decimal field in this block starts at 0D, not at a missing-value marker, so a read
    ''' before assignment returns zero. Dividing by such a zero throws DivideByZeroException,
    ''' whereas Double would give Infinity.
    ''' </summary>
    Dim SL_Dens As Decimal
    ''' <summary>
    ''' Decimal keeps 28 to 29 significant digits but no magnitude below 1E-28, so smaller values
    ''' stored here round to zero. Converting a Double into any of these fields throws
    ''' OverflowException for NaN, for infinities and for magnitudes above about 7.9E28.
    ''' </summary>
    Dim SL_Viscosity As Decimal
    ''' <summary>
    ''' VB identifiers are case-insensitive, so SL_K, Sl_k or any other casing used elsewhere names
    ''' this same field. No second field differing only in case can be declared in the class.
    ''' </summary>
    Dim sl_k As Decimal
    Dim SL_Prandtl As Decimal
    Dim SL_Enthalpy As Decimal
    Dim Alt_Viscosity As Decimal 'Altitude Viscosity
    ''' <summary>
    ''' Imports System.Math lets Sqrt, Pow and similar functions be called unqualified. Those
    ''' functions take and return Double, so any such result placed in this Decimal field passes
    ''' through a Double-to-Decimal conversion.
    ''' </summary>
    Dim Alt_SoundSpeed As Decimal
    ''' <summary>
    ''' Like its neighbours, this field is private to the form and keeps its value between event
    ''' handlers until it is reassigned. It is not reset automatically when a related box changes.
    ''' </summary>
    Dim Intake_Vel As Decimal

    'Engine condition variables
    Dim Po_1 As Decimal
    ''' <summary>
    ''' These fields come in Po/To pairs that share a numeric suffix. The declarations enforce no
    ''' relation or ordering between pairs, so a later pair can hold a value computed from an
    ''' earlier pair that has since changed.
    ''' </summary>
    Dim To_1 As Decimal
    Dim Po_2 As Decimal
    Dim To_2 As Decimal
    Dim Po_2_5 As Decimal
    Dim To_2_5 As Decimal
    Dim Po_3 As Decimal
    Dim To_3 As Decimal
    Dim Po_4 As Decimal
    Dim To_4 As Decimal
    Dim Po_5 As Decimal
    Dim To_5 As Decimal
    ''' <summary>
    ''' Of the station fields here, only the _13 set adds Ts, Ma, a and v alongside Po and To. Each
    ''' of these also starts at 0D.
    ''' </summary>
    Dim Fan_PR As Decimal
    Dim Po_13 As Decimal
    Dim To_13 As Decimal
    Dim Ts_13 As Decimal
    Dim Ma_13 As Decimal
    Dim a_13 As Decimal
    Dim v_13 As Decimal
    ''' <summary>
    ''' Intake_Recovery and the Eff_ fields start at zero like every other Decimal here. Until they
    ''' are assigned, any product with one of them is zero and any division by one of them throws.
    ''' </summary>
    Dim Intake_Recovery As Decimal
    Dim PolyEff_Fan As Decimal
    Dim Eff_Comp As Decimal
    Dim Eff_Combustor As Decimal
    Dim Eff_Turbine As Decimal
    Dim Eff_Nozzle As Decimal
    Dim Eff_Mech As Decimal 'Mechanical Engine Efficiency
    ''' <summary>
    ''' System.Math.Pow has no Decimal overload. Raising this ratio to a fractional power therefore
    ''' converts it to Double and back, which can drop digits beyond Double's roughly 15 to 17
    ''' significant digits.
    ''' </summary>
    Dim Compressor_Ratio As Decimal

    'Thrust Calculation Values
    Dim Engine_NPR As Decimal 'Engine Nozzle Pressure Ratio
    ''' <summary>
    ''' This Decimal is declared beside Engine_NPR. A TextBox named txt_StagDens also exists below,
    ''' but nothing in the declarations keeps the field and the box in step.
    ''' </summary>
    Dim StagDens As Decimal

    'Throat Flow Geometries
    Dim ThroatRad As Decimal
    ''' <summary>
    ''' Nothing in these declarations links ExitRad to ExitDia. If only one of them is assigned, the
    ''' other can hold a stale value.
    ''' </summary>
    Dim ExitRad As Decimal
    Dim ExitDia As Decimal
    ''' <summary>
    ''' The Throat_ fields parallel the Exit_ fields below for hydraulic diameter, perimeter, Rec_Re
    ''' and RecAR. Only the exit set adds Exit_Viscosity and Exit_Re, and only the exit side has
    ''' Decimal fields for Mach, pressure, temperature, density, a and U.
    ''' </summary>
    Dim Throat_Hyd_dia As Decimal
    Dim Throat_Perimeter As Decimal
    Dim Throat_Rec_Re As Decimal
    Dim ThroatRecAR As Decimal
    'Exit Flow Variables
    Dim ExitMach As Decimal
    ''' <summary>
    ''' TextBoxes with matching names, such as txt_ExitPress and txt_ExitTemp, are declared below,
    ''' but they are separate objects. A field and its box agree only when code copies one into the
    ''' other.
    ''' </summary>
    Dim ExitPress As Decimal
    Dim ExitTemp As Decimal
    Dim ExitDens As Decimal
    Dim Exita As Decimal
    Dim ExitU As Decimal
    Dim Exit_Hyd_dia As Decimal
    Dim Exit_Perimeter As Decimal
    ''' <summary>
    ''' The TextBox txt_Exit_Visc shares this quantity's name but not its type. Its Text is a
    ''' String, so moving a value between them needs a parse or a format step.
    ''' </summary>
    Dim Exit_Viscosity As Decimal
    Dim Exit_Re As Decimal
    Dim Exit_Rec_Re As Decimal
    Dim ExitRecAR As Decimal
    'Used to reset text boxes.
    Private ctrl As Control
    ''' <summary>
    ''' Both array references are declared without bounds, so each is Nothing until an array is
    ''' assigned. A For Each over either one while it is still Nothing throws
    ''' NullReferenceException. The elements are references to existing TextBox controls, so any
    ''' change made through the array changes those controls on the form.
    ''' </summary>
    Dim WingtabTextBoxes() As TextBox
    Dim ShockTextBoxes() As TextBox

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Friend makes these controls reachable from any code in the same assembly. WithEvents turns
    ''' each one into a property whose setter detaches Handles-bound handlers from the old control
    ''' and attaches them to the new one, so replacing a control object keeps its handlers wired.
    ''' </summary>
    Friend WithEvents Amb_Po As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    ''' <summary>
    ''' A TabControl shows tabs only for the pages in its TabPages collection. Setting a TabPage's
    ''' Visible property does not remove its tab header, so hiding a tab means removing the page
    ''' from that collection and adding it back later.
    ''' </summary>
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents Atmosphere As System.Windows.Forms.TabPage
    Friend WithEvents NozzGeo As System.Windows.Forms.TabPage
    Friend WithEvents lblRad As System.Windows.Forms.Label
    ''' <summary>
    ''' txt_Throat_Rad is a plain TextBox, while txt_Throat_Dia and txt_ExitDia below are
    ''' MaskedTextBoxes. Only the masked ones can restrict characters as the user types, so input
    ''' arriving through this box has no mask filter.
    ''' </summary>
    Friend WithEvents txt_Throat_Rad As System.Windows.Forms.TextBox
    Friend WithEvents Nozzle As System.Windows.Forms.TabPage
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    ''' <summary>
    ''' ToolStripMenuItem objects are ToolStripItems, not Controls. They live in MenuStrip1's Items
    ''' tree and are never in any Controls collection.
    ''' </summary>
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents FileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HelpToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AboutToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents txt_ExitMach As System.Windows.Forms.TextBox
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents txt_ExitPress As System.Windows.Forms.TextBox
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents txt_Exita As System.Windows.Forms.TextBox
    Friend WithEvents txt_ExitDens As System.Windows.Forms.TextBox
    Friend WithEvents txt_ExitTemp As System.Windows.Forms.TextBox
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents txt_ExitU As System.Windows.Forms.TextBox
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents txt_WidthStar As System.Windows.Forms.TextBox
    Friend WithEvents txt_ExitRad As System.Windows.Forms.TextBox
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents txt_HeightExit As System.Windows.Forms.TextBox
    Friend WithEvents txt_HeightStar As System.Windows.Forms.TextBox
    Friend WithEvents txt_WidthExit As System.Windows.Forms.TextBox
    Friend WithEvents Txt_ThroatRecAR As System.Windows.Forms.TextBox
    Friend WithEvents Txt_ExitRecAR As System.Windows.Forms.TextBox
    Friend WithEvents btn_CalcRec_AR As System.Windows.Forms.Button
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label
    ''' <summary>
    ''' A MaskedTextBox's Text follows its TextMaskFormat setting. Whether literal and prompt
    ''' characters appear in Text, and so what a parse of Text sees, depends on how the mask is
    ''' configured.
    ''' </summary>
    Friend WithEvents txt_Throat_Dia As System.Windows.Forms.MaskedTextBox
    Friend WithEvents txt_ExitDia As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Thrust As System.Windows.Forms.TabPage
    Friend WithEvents Flight As System.Windows.Forms.TabPage
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents SaveToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents txt_SL_Dens As System.Windows.Forms.TextBox
    ''' <summary>
    ''' This Button raises Click only while it is Enabled. A Handles clause on this WithEvents field
    ''' binds the handler when the field is assigned.
    ''' </summary>
    Friend WithEvents btn_Calc_SL_Dens As System.Windows.Forms.Button
    Friend WithEvents btn_useISA As System.Windows.Forms.Button
    Friend WithEvents txt_Alt_Dens As System.Windows.Forms.MaskedTextBox
    Friend WithEvents txt_Alt_Temp As System.Windows.Forms.MaskedTextBox
    Friend WithEvents txt_Alt_Press As System.Windows.Forms.MaskedTextBox
    Friend WithEvents ToolsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OptionsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' This masked box and the SL_Alt Decimal field are independent. Editing the box does not
    ''' change the field.
    ''' </summary>
    Friend WithEvents txt_SL_Altitude As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents txt_Fl_RAM_To As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents txt_Fl_RAM_Po As System.Windows.Forms.MaskedTextBox
    ''' <summary>
    ''' The km-per-hour and knot boxes are separate controls. No declaration keeps their values
    ''' consistent with each other.
    ''' </summary>
    Friend WithEvents txt_kmPERHour As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Lbl_KMH As System.Windows.Forms.Label
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents Lbl_knots As System.Windows.Forms.Label
    Friend WithEvents txt_KNOT As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents txt_Fl_RAM_Rho As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Label50 As System.Windows.Forms.Label
    Friend WithEvents Label54 As System.Windows.Forms.Label
    Friend WithEvents Label55 As System.Windows.Forms.Label
    Friend WithEvents txt_Net_Thrust As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Label53 As System.Windows.Forms.Label
    Friend WithEvents Label52 As System.Windows.Forms.Label
    Friend WithEvents Label51 As System.Windows.Forms.Label
    Friend WithEvents txt_IntakeMom As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Notes As System.Windows.Forms.TabPage
    Friend WithEvents Label56 As System.Windows.Forms.Label
    ''' <summary>
    ''' The Notes page and this TextBox are ordinary controls. The text they hold exists only in
    ''' memory while the form is open.
    ''' </summary>
    Friend WithEvents Txt_Notes As System.Windows.Forms.TextBox
    Friend WithEvents ExitToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Label58 As System.Windows.Forms.Label
    Friend WithEvents Label57 As System.Windows.Forms.Label
    Friend WithEvents Label60 As System.Windows.Forms.Label
    Friend WithEvents Label61 As System.Windows.Forms.Label
    Friend WithEvents Label62 As System.Windows.Forms.Label
    Friend WithEvents Label78 As System.Windows.Forms.Label
    Friend WithEvents Label79 As System.Windows.Forms.Label
    Friend WithEvents Label80 As System.Windows.Forms.Label
    Friend WithEvents Label59 As System.Windows.Forms.Label
    Friend WithEvents Label63 As System.Windows.Forms.Label
    Friend WithEvents Label64 As System.Windows.Forms.Label
    Friend WithEvents Label65 As System.Windows.Forms.Label
    Friend WithEvents Label66 As System.Windows.Forms.Label
    Friend WithEvents Label67 As System.Windows.Forms.Label
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Label68 As System.Windows.Forms.Label
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents Label69 As System.Windows.Forms.Label
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents Label70 As System.Windows.Forms.Label
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents Label71 As System.Windows.Forms.Label
    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents TextBox6 As System.Windows.Forms.TextBox
    Friend WithEvents Label72 As System.Windows.Forms.Label
    Friend WithEvents Label73 As System.Windows.Forms.Label
    Friend WithEvents Label74 As System.Windows.Forms.Label
    Friend WithEvents TextBox7 As System.Windows.Forms.TextBox
    Friend WithEvents Label75 As System.Windows.Forms.Label
    Friend WithEvents TextBox8 As System.Windows.Forms.TextBox
    Friend WithEvents Wing As System.Windows.Forms.TabPage
    Friend WithEvents Label83 As System.Windows.Forms.Label
    Friend WithEvents Label82 As System.Windows.Forms.Label
    Friend WithEvents Label87 As System.Windows.Forms.Label
    Friend WithEvents Label86 As System.Windows.Forms.Label
    Friend WithEvents Label85 As System.Windows.Forms.Label
    Friend WithEvents Label84 As System.Windows.Forms.Label
    Friend WithEvents Label89 As System.Windows.Forms.Label
    Friend WithEvents Label88 As System.Windows.Forms.Label
    Friend WithEvents Btn_CalcWing As System.Windows.Forms.Button
    Friend WithEvents Label90 As System.Windows.Forms.Label
    Friend WithEvents Label91 As System.Windows.Forms.Label
    ''' <summary>
    ''' The box txt_Alt_Viscosity and the field Alt_Viscosity share a quantity name but are
    ''' distinct. One is String-valued Text and the other is a Decimal that starts at zero.
    ''' </summary>
    Friend WithEvents txt_Alt_Viscosity As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Label92 As System.Windows.Forms.Label
    Friend WithEvents Label95 As System.Windows.Forms.Label
    Friend WithEvents Label94 As System.Windows.Forms.Label
    Friend WithEvents Label93 As System.Windows.Forms.Label
    Friend WithEvents Label102 As System.Windows.Forms.Label
    Friend WithEvents Label101 As System.Windows.Forms.Label
    Friend WithEvents Label100 As System.Windows.Forms.Label
    Friend WithEvents Label99 As System.Windows.Forms.Label
    Friend WithEvents Label98 As System.Windows.Forms.Label
    Friend WithEvents Label97 As System.Windows.Forms.Label
    Friend WithEvents Label96 As System.Windows.Forms.Label
    Friend WithEvents Label103 As System.Windows.Forms.Label
    Friend WithEvents txt_AltFeet As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Label105 As System.Windows.Forms.Label
    Friend WithEvents Label104 As System.Windows.Forms.Label
    Friend WithEvents txt_Core_Plume_Power As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Lbl_Feet As System.Windows.Forms.Label
    Friend WithEvents Label107 As System.Windows.Forms.Label
    Friend WithEvents Btn_Wing_Dia As System.Windows.Forms.Button
    ''' <summary>
    ''' ToolStripButtons such as btn_Store_Thrust and btn_Open_Plot are ToolStripItems, not
    ''' Controls. Iterating a Controls collection with a Control variable never reaches them.
    ''' </summary>
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents btn_Store_Thrust As System.Windows.Forms.ToolStripButton
    ''' <summary>
    ''' txt_CounterCheck and btn_Reset_Counter are ordinary controls. Any count they show is held as
    ''' Text, not as a number, unless code keeps a numeric copy.
    ''' </summary>
    Friend WithEvents txt_CounterCheck As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_StorePts As System.Windows.Forms.Label
    Friend WithEvents btn_Reset_Counter As System.Windows.Forms.Button
    Friend WithEvents txt_Destination As System.Windows.Forms.TextBox
    Friend WithEvents OptionsToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OpenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    ''' <summary>
    ''' OpenFileDialog.ShowDialog returns DialogResult.OK only when the user confirms a file.
    ''' FileName holds the chosen path only after that confirmation.
    ''' </summary>
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents ProjectTitleToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    ''' <summary>
    ''' A RadioButton with AutoCheck left at its default clears sibling RadioButtons in the same
    ''' parent container when it is checked. Which of these buttons exclude each other therefore
    ''' depends on the container each one is placed in.
    ''' </summary>
    Friend WithEvents Radio_FLMach As System.Windows.Forms.RadioButton
    Friend WithEvents Radio_FLVelocity As System.Windows.Forms.RadioButton
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txt_SL_SoundSpeed As System.Windows.Forms.TextBox
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents txt_Alt_SoundSpeed As System.Windows.Forms.TextBox
    Friend WithEvents Label110 As System.Windows.Forms.Label
    Friend WithEvents Label109 As System.Windows.Forms.Label
    Friend WithEvents txt_Hyd_diaExit As System.Windows.Forms.TextBox
    Friend WithEvents txt_Hyd_diaStar As System.Windows.Forms.TextBox
    Friend WithEvents ExportXMLToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' A GroupBox owns its child controls in its own Controls collection. A loop over the form's
    ''' Controls reaches the GroupBox itself but not the boxes inside it unless the loop recurses.
    ''' </summary>
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label116 As System.Windows.Forms.Label
    Friend WithEvents Label117 As System.Windows.Forms.Label
    Friend WithEvents txt_Byp_Power As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Label118 As System.Windows.Forms.Label
    Friend WithEvents Label119 As System.Windows.Forms.Label
    Friend WithEvents txt_Byp_GrossT As System.Windows.Forms.MaskedTextBox
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label120 As System.Windows.Forms.Label
    Friend WithEvents Label122 As System.Windows.Forms.Label
    Friend WithEvents Label121 As System.Windows.Forms.Label
    Friend WithEvents txt_ThroatU As System.Windows.Forms.TextBox
    Friend WithEvents txt_Throata As System.Windows.Forms.TextBox
    Friend WithEvents txt_ThroatDens As System.Windows.Forms.TextBox
    Friend WithEvents txt_ThroatTemp As System.Windows.Forms.TextBox
    Friend WithEvents txt_ThroatPress As System.Windows.Forms.TextBox
    Friend WithEvents txt_ThroatMach As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Like the other menu items, this one raises Click whether it is chosen with the mouse or
    ''' through a keyboard shortcut.
    ''' </summary>
    Friend WithEvents ResetToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Label123 As System.Windows.Forms.Label
    Friend WithEvents txt_Throat_Rec_Re As System.Windows.Forms.TextBox
    Friend WithEvents txt_Exit_Rec_Re As System.Windows.Forms.TextBox
    Friend WithEvents Label124 As System.Windows.Forms.Label
    Friend WithEvents Label125 As System.Windows.Forms.Label
    Friend WithEvents txt_throat_Visc As System.Windows.Forms.TextBox
    Friend WithEvents txt_Exit_Visc As System.Windows.Forms.TextBox
    Friend WithEvents Label126 As System.Windows.Forms.Label
    ''' <summary>
    ''' txt_Exit_Re and txt_Throat_Re are MaskedTextBoxes, while txt_Throat_Rec_Re and
    ''' txt_Exit_Rec_Re above are plain TextBoxes. Code handling both kinds treats their Text
    ''' differently when a mask is active.
    ''' </summary>
    Friend WithEvents txt_Exit_Re As System.Windows.Forms.MaskedTextBox
    Friend WithEvents txt_Throat_Re As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Engine As System.Windows.Forms.TabPage
    Friend WithEvents Label127 As System.Windows.Forms.Label
    Friend WithEvents Btn_EngineCalc As System.Windows.Forms.Button
    Friend WithEvents Txt_eff_Nozz As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Txt_Eff_Turb As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Txt_Eff_Comb As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Txt_Eff_Comp As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Label129 As System.Windows.Forms.Label
    Friend WithEvents Label128 As System.Windows.Forms.Label
    ''' <summary>
    ''' Boxes are declared only for stations 2 to 5. Po_1, To_1, Po_2_5, To_2_5 and the _13 set have
    ''' Decimal fields but no box with a matching name here.
    ''' </summary>
    Friend WithEvents txt_To_5 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents txt_To_4 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents txt_To_3 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents txt_To_2 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents txt_Po_5 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents txt_Po_4 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents txt_Po_3 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents txt_Po_2 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Label130 As System.Windows.Forms.Label
    Friend WithEvents Label133 As System.Windows.Forms.Label
    Friend WithEvents Label132 As System.Windows.Forms.Label
    Friend WithEvents Label131 As System.Windows.Forms.Label
    Friend WithEvents Txt_Comp_ratio As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Label139 As System.Windows.Forms.Label
    Friend WithEvents Label138 As System.Windows.Forms.Label
    Friend WithEvents Label137 As System.Windows.Forms.Label
    Friend WithEvents Label136 As System.Windows.Forms.Label
    Friend WithEvents Label135 As System.Windows.Forms.Label
    Friend WithEvents Label141 As System.Windows.Forms.Label
    Friend WithEvents Txt_Eff_Mech As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Label134 As System.Windows.Forms.Label
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents txt_StagPress As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Label text is not user-editable. This label shows whatever string code last assigned to it.
    ''' </summary>
    Friend WithEvents Lbl_choked As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents txt_NPR_crit As System.Windows.Forms.TextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents txt_StagDens As System.Windows.Forms.TextBox
    Friend WithEvents txt_StagGamma As System.Windows.Forms.TextBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Btn_CalcExitArea As System.Windows.Forms.Button
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents txt_Throat_Area As System.Windows.Forms.TextBox
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents txt_ExitArea As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents Radio_NozzleDia As System.Windows.Forms.RadioButton
    Friend WithEvents Radio_NozzleMDot As System.Windows.Forms.RadioButton
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txt_Dia_Input As System.Windows.Forms.TextBox
    Friend WithEvents Radio_EngCore As System.Windows.Forms.RadioButton
    Friend WithEvents txt_SL_Prandtl As System.Windows.Forms.TextBox
    Friend WithEvents txt_Alt_Prandtl As System.Windows.Forms.TextBox
    Friend WithEvents ViewToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' EngineClicker, ThrustClicker, NotesClicker and WingClicker are ToolStripMenuItems. With
    ''' CheckOnClick enabled, a click toggles Checked before the Click event fires.
    ''' </summary>
    Friend WithEvents EngineClicker As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ThrustClicker As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NotesClicker As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents WingClicker As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents txt_TempT As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Txt_Alt_Enthalpy As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_J As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Txt_ThroatArea_Input As System.Windows.Forms.TextBox
    Friend WithEvents Radio_NozzleArea As System.Windows.Forms.RadioButton
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label142 As System.Windows.Forms.Label
    Friend WithEvents txt_JetEnginePower As System.Windows.Forms.MaskedTextBox
    ''' <summary>
    ''' A ComboBox's Text can hold typed input that matches none of its Items, in which case
    ''' SelectedIndex is -1. Reading Text rather than SelectedItem also picks up such typed values.
    ''' </summary>
    Friend WithEvents Txt_Altitude As System.Windows.Forms.ComboBox
    Friend WithEvents Txt_Flight_VEL As System.Windows.Forms.ComboBox
    Friend WithEvents Txt_Flight_Mach As System.Windows.Forms.ComboBox
    Friend WithEvents GroupBox8 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox9 As System.Windows.Forms.GroupBox
    Friend WithEvents Txt_StagTemp As System.Windows.Forms.ComboBox
    ''' <summary>
    ''' Txt_NPR is a ComboBox, whereas Engine_NPR is a Decimal field. A value typed here reaches the
    ''' field only through a parse of Text.
    ''' </summary>
    Friend WithEvents Txt_NPR As System.Windows.Forms.ComboBox
    Friend WithEvents txt_Throat_Gamma As System.Windows.Forms.TextBox
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents txt_Gross_Thrust As System.Windows.Forms.TextBox
    Friend WithEvents txt_Exit_gamma As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox13 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox12 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox11 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox10 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' Txt_Nozz_mdot is a ComboBox, while txt_Nozz_Mdotreal below is a MaskedTextBox. The two
    ''' accept input under different rules.
    ''' </summary>
    Friend WithEvents Txt_Nozz_mdot As System.Windows.Forms.ComboBox
    Friend WithEvents PickListsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents btn_Open_Plot As System.Windows.Forms.ToolStripButton
    Friend WithEvents GroupBox_Engine As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' Assigning a TrackBar Value outside its Minimum-to-Maximum range throws
    ''' ArgumentOutOfRangeException. Its Value is an Integer, so a Decimal altitude must be
    ''' converted and range-checked before it is assigned.
    ''' </summary>
    Friend WithEvents Trck_altitude As System.Windows.Forms.TrackBar
    Friend WithEvents Label145 As System.Windows.Forms.Label
    Friend WithEvents Label144 As System.Windows.Forms.Label
    Friend WithEvents Label143 As System.Windows.Forms.Label
    Friend WithEvents Label108 As System.Windows.Forms.Label
    Friend WithEvents Label106 As System.Windows.Forms.Label
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents Label43 As System.Windows.Forms.Label
    ''' <summary>
    ''' SaveFileDialog.ShowDialog returns DialogResult.OK only on confirmation. OverwritePrompt
    ''' defaults to True, so choosing an existing file asks the user before FileName is returned.
    ''' </summary>
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents Label146 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents txt_EAS As System.Windows.Forms.MaskedTextBox
    Friend WithEvents GroupBox15 As System.Windows.Forms.GroupBox
    Friend WithEvents Label148 As System.Windows.Forms.Label
    Friend WithEvents txt_Nozz_Mdotreal As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Label147 As System.Windows.Forms.Label
    ''' <summary>
    ''' This GroupBox, like GroupBox_Engine, is a container. Controls placed in it are found through
    ''' its own Controls collection.
    ''' </summary>
    Friend WithEvents GroupBox_EngineFan As System.Windows.Forms.GroupBox
    Friend WithEvents Label157 As System.Windows.Forms.Label
    Friend WithEvents Label156 As System.Windows.Forms.Label
    Friend WithEvents Label155 As System.Windows.Forms.Label
    Friend WithEvents Label154 As System.Windows.Forms.Label
    Friend WithEvents Label149 As System.Windows.Forms.Label
    Friend WithEvents Label114 As System.Windows.Forms.Label
    Friend WithEvents Label115 As System.Windows.Forms.Label
    Friend WithEvents Label113 As System.Windows.Forms.Label
    Friend WithEvents Label112 As System.Windows.Forms.Label
    Friend WithEvents Label111 As System.Windows.Forms.Label
    Friend WithEvents Label150 As System.Windows.Forms.Label
    ''' <summary>
    ''' Btn_ShowEngineDiagram is a plain Button. Its Click handler, if one exists, binds through the
    ''' WithEvents field like the other buttons.
    ''' </summary>
    Friend WithEvents Btn_ShowEngineDiagram As System.Windows.Forms.Button
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Label81 As System.Windows.Forms.Label
    Friend WithEvents Label76 As System.Windows.Forms.Label
    Friend WithEvents Label77 As System.Windows.Forms.Label
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents Label48 As System.Windows.Forms.Label
End Class
