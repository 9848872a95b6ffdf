<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class StructureDesignForm
    Inherits System.Windows.Forms.Form

    Private components As System.ComponentModel.IContainer

    Friend WithEvents SaveSectDialog As SaveFileDialog
    Friend WithEvents OpenSectDialog As OpenFileDialog
    Friend WithEvents SaveReportDialog As SaveFileDialog
    Friend WithEvents SceltaClsCombo As ComboBox
    Friend WithEvents SceltaRinfClsCombo As ComboBox
    Friend WithEvents Label4 As Label
    Friend WithEvents SceltaAccArmCombo As ComboBox
    Friend WithEvents SceltaLcClsCombo As ComboBox
    Friend WithEvents Zgc As ZedGraph.ZedGraphControl
    Friend WithEvents Label5 As Label
    Friend WithEvents LinkLabel1 As LinkLabel
    Friend WithEvents Camps As DataGridView
    Friend WithEvents Camp As NumericUpDown
    Friend WithEvents Label22 As Label
    Friend WithEvents MfV As NumericUpDown
    Friend WithEvents MiV As NumericUpDown
    Friend WithEvents Label35 As Label
    Friend WithEvents Label32 As Label
    Friend WithEvents VerificaButton As Button
    Friend WithEvents NumColumn As DataGridViewTextBoxColumn
    Friend WithEvents LuceColumn As DataGridViewTextBoxColumn
    Friend WithEvents Panel1 As Panel
    Friend WithEvents LecaPic As PictureBox
    Friend WithEvents Panel2 As Panel
    Friend WithEvents IrrigButton As Button
    Friend WithEvents RelButton As Button
    Friend WithEvents LoadsButton As Button
    Friend WithEvents RebarButton As Button
    Friend WithEvents GeomButton As Button
    Friend WithEvents MatButton As Button
    Friend WithEvents CommandBar As Panel
    Friend WithEvents SiteButton As Button
    Friend WithEvents OpenSectsFileButton As Button
    Friend WithEvents ParametersButton As Button
    Friend WithEvents GuidaButton As Button
    Friend WithEvents SaveSectsButton As Button
    Friend WithEvents NewFileButton As Button
    Friend WithEvents LatTabs As TabControl
    Friend WithEvents MatTab As TabPage
    Friend WithEvents GeomTab As TabPage
    Friend WithEvents ArmTab As TabPage
    Friend WithEvents LoadTab As TabPage
    Friend WithEvents IrrigTab As TabPage
    Friend WithEvents ApplyGeomButton As Button
    Friend WithEvents Label14 As Label
    Friend WithEvents RisTab As TabPage
    Friend WithEvents GroupBox3 As GroupBox
    Friend WithEvents Label27 As Label
    Friend WithEvents Vsd As Label
    Friend WithEvents Label34 As Label
    Friend WithEvents Label31 As Label
    Friend WithEvents Msdn As Label
    Friend WithEvents Label33 As Label
    Friend WithEvents Label30 As Label
    Friend WithEvents Msdp As Label
    Friend WithEvents Label28 As Label
    Friend WithEvents PanelButts As Panel
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents ClasseClsCombo As ComboBox
    Friend WithEvents ClsFcGroup As GroupBox
    Friend WithEvents Label3 As Label
    Friend WithEvents Label1 As Label
    Friend WithEvents Fcls As Label
    Friend WithEvents GroupBox2 As GroupBox
    Friend WithEvents Label2 As Label
    Friend WithEvents ClasseAccCombo As ComboBox
    Friend WithEvents AccFcGroup As GroupBox
    Friend WithEvents SceltaLcAccCombo As ComboBox
    Friend WithEvents Label16 As Label
    Friend WithEvents Label17 As Label
    Friend WithEvents Facc As Label
    Friend WithEvents Label37 As Label
    Friend WithEvents Vrd As Label
    Friend WithEvents Label39 As Label
    Friend WithEvents Label20 As Label
    Friend WithEvents Mrdn As Label
    Friend WithEvents Label36 As Label
    Friend WithEvents Label15 As Label
    Friend WithEvents Mrdp As Label
    Friend WithEvents Label19 As Label
    Friend WithEvents DiagrButton As Button
    Friend WithEvents GDataGrid As DataGridView
    Friend WithEvents DataGridViewTextBoxColumn1 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As DataGridViewTextBoxColumn
    Friend WithEvents UnitdColumn As DataGridViewTextBoxColumn
    Friend WithEvents GroupBox6 As GroupBox
    Friend WithEvents RigJCombo As ComboBox
    Friend WithEvents RigICombo As ComboBox
    Friend WithEvents Label6 As Label
    Friend WithEvents Label25 As Label
    Friend WithEvents Label24 As Label
    Friend WithEvents DiffArmCheck As CheckBox
    Friend WithEvents CurrCampUpDown As NumericUpDown
    Friend WithEvents Label9 As Label
    Friend WithEvents GroupBox7 As GroupBox
    Friend WithEvents Label11 As Label
    Friend WithEvents Label10 As Label
    Friend WithEvents Bar1UpDown As NumericUpDown
    Friend WithEvents Diam1Combo As ComboBox
    Friend WithEvents AddBarsButton As Button
    Friend WithEvents Label21 As Label
    Friend WithEvents Label18 As Label
    Friend WithEvents Label13 As Label
    Friend WithEvents Label12 As Label
    Friend WithEvents Diam2Combo As ComboBox
    Friend WithEvents Bar2UpDown As NumericUpDown
    Friend WithEvents PictureBox2 As PictureBox
    Friend WithEvents Label50 As Label
    Friend WithEvents Label49 As Label
    Friend WithEvents Label47 As Label
    Friend WithEvents G1n As Label
    Friend WithEvents Label46 As Label
    Friend WithEvents Label44 As Label
    Friend WithEvents G1 As Label
    Friend WithEvents Label38 As Label
    Friend WithEvents Qdist As Label
    Friend WithEvents QvarUpDown As NumericUpDown
    Friend WithEvents Label54 As Label
    Friend WithEvents Label53 As Label
    Friend WithEvents GotherUpDown As NumericUpDown
    Friend WithEvents Label52 As Label
    Friend WithEvents Label51 As Label
    Friend WithEvents ApplicaArmButton As Button
    Friend WithEvents ApplicaCarichiButton As Button
    Friend WithEvents Label58 As Label
    Friend WithEvents Gsott As Label
    Friend WithEvents SottofondoUpDown As NumericUpDown
    Friend WithEvents Label60 As Label
    Friend WithEvents Label56 As Label
    Friend WithEvents Gmass As Label
    Friend WithEvents MassettoUpDown As NumericUpDown
    Friend WithEvents Label55 As Label
    Friend WithEvents LoadParamLink As LinkLabel
    Friend WithEvents Label48 As Label
    Friend WithEvents Label41 As Label
    Friend WithEvents CalcolaButton As Button
    Friend WithEvents ChV As Label
    Friend WithEvents ChMn As Label
    Friend WithEvents ChMp As Label
    Friend WithEvents IrrGeomGrid As DataGridView
    Friend WithEvents DataGridViewTextBoxColumn5 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn7 As DataGridViewTextBoxColumn
    Friend WithEvents IrrTypeCombo As ComboBox
    Friend WithEvents Panel4 As Panel
    Friend WithEvents IrrCUpDown As NumericUpDown
    Friend WithEvents Label59 As Label
    Friend WithEvents ImgIrrig As PictureBox
    Friend WithEvents Button3 As Button
    Friend WithEvents Label61 As Label
    Friend WithEvents Label62 As Label
    Friend WithEvents Label63 As Label
    Friend WithEvents Label64 As Label
    Friend WithEvents Dirr2Combo As ComboBox
    Friend WithEvents Nirr2UpDown As NumericUpDown
    Friend WithEvents Dirr1Combo As ComboBox
    Friend WithEvents Label65 As Label
    Friend WithEvents Label66 As Label
    Friend WithEvents Nirr1UpDown As NumericUpDown
    Friend WithEvents IrrArmGrid As DataGridView
    Friend WithEvents ApplyIrrRebButton As Button
    Friend WithEvents IrrCheckingButton As Button
    Friend WithEvents IrrigRisTab As TabPage
    Friend WithEvents InfoButton As Button
    Friend WithEvents Label67 As Label
    Friend WithEvents GroupBox8 As GroupBox
    Friend WithEvents GroupBox9 As GroupBox
    Friend WithEvents IrrRv As Label
    Friend WithEvents IrrRmn As Label
    Friend WithEvents IrrRmp As Label
    Friend WithEvents CalcolaIrrigButton As Button
    Friend WithEvents Label78 As Label
    Friend WithEvents IrrVrd As Label
    Friend WithEvents Label80 As Label
    Friend WithEvents Label81 As Label
    Friend WithEvents IrrMrdn As Label
    Friend WithEvents Label83 As Label
    Friend WithEvents Label84 As Label
    Friend WithEvents IrrMrdp As Label
    Friend WithEvents Label86 As Label
    Friend WithEvents Label87 As Label
    Friend WithEvents IrrVsd As Label
    Friend WithEvents Label89 As Label
    Friend WithEvents Label90 As Label
    Friend WithEvents IrrMsdn As Label
    Friend WithEvents Label92 As Label
    Friend WithEvents Label93 As Label
    Friend WithEvents IrrMsdp As Label
    Friend WithEvents Label95 As Label
    Friend WithEvents CenterPlotButton As Button
    Friend WithEvents CopyPlotButton As Button
    Friend WithEvents SoloStrCheck As CheckBox
    Friend WithEvents Vwarn As PictureBox
    Friend WithEvents MnWarn As PictureBox
    Friend WithEvents MpWarn As PictureBox
    Friend WithEvents ToolTipMp As ToolTip
    Friend WithEvents TabControl1 As TabControl
    Friend WithEvents BarreIrrTab As TabPage
    Friend WithEvents StaffeIrrTab As TabPage
    Friend WithEvents Label100 As Label
    Friend WithEvents Label101 As Label
    Friend WithEvents StBracciaIrrUpDown As NumericUpDown
    Friend WithEvents Label97 As Label
    Friend WithEvents Label98 As Label
    Friend WithEvents Label99 As Label
    Friend WithEvents StDiamIrrCombo As ComboBox
    Friend WithEvents Rcls As Extensions.NumericUpDownText
    Friend WithEvents Racc As Extensions.NumericUpDownText
    Friend WithEvents FCcls As Extensions.NumericUpDownText
    Friend WithEvents FCacc As Extensions.NumericUpDownText
    Friend WithEvents AreaB As Extensions.NumericUpDownText
    Friend WithEvents IrrArea As Extensions.NumericUpDownText
    Friend WithEvents SalvaStaffeButton As Button
    Friend WithEvents IrrCurrCampUpDown As NumericUpDown
    Friend WithEvents Label68 As Label
    Friend WithEvents StPassoIrr As Extensions.NumericUpDownText
    Friend WithEvents IrrManualPicture As PictureBox
    Friend WithEvents ApplicaIrrigCheck As CheckBox
    Friend WithEvents Wsott As Label
    Friend WithEvents Wmass As Label
    Friend WithEvents InSpessoreLtauPanel As Panel
    Friend WithEvents BIrrInSpess As Extensions.NumericUpDownText
    Friend WithEvents Label102 As Label
    Friend WithEvents IrrRtau As Label
    Friend WithEvents MVplotIrrButton As Button
    Friend WithEvents Label72 As Label
    Friend WithEvents IrrTaurd As Label
    Friend WithEvents Label74 As Label
    Friend WithEvents Label75 As Label
    Friend WithEvents IrrTausd As Label
    Friend WithEvents Label77 As Label
    Friend WithEvents ApplyAllegCheck As CheckBox
    Friend WithEvents QIrr As Label
    Friend WithEvents Label69 As Label
    Friend WithEvents Label70 As Label
    Friend WithEvents Staff As Label
    Friend WithEvents MatApplyButton As Button
    Friend WithEvents EBarsGrid As Extensions.FixedDataGridView
    Friend WithEvents NConcioCombo As ComboBox
    Friend WithEvents Label7 As Label
    Friend WithEvents DataGridViewTextBoxColumn8 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn9 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn10 As DataGridViewTextBoxColumn
    Friend WithEvents ConnPanel As Panel
    Friend WithEvents SceltaConnCombo As ComboBox
    Friend WithEvents Label8 As Label
    Friend WithEvents TableConnButton As Button
    Friend WithEvents ScorrPanel As Panel
    Friend WithEvents Label45 As Label
    Friend WithEvents Tausd As Label
    Friend WithEvents ChTau As Label
    Friend WithEvents Label43 As Label
    Friend WithEvents Label42 As Label
    Friend WithEvents Taurd As Label
    Friend WithEvents Label40 As Label
    Friend WithEvents WarnChimicoPanel As Panel
    Friend WithEvents Label23 As Label
    Friend WithEvents PictureBox1 As PictureBox
    Friend WithEvents LangSplitButton As Extensions.SplitControl.SplitButton
    Friend WithEvents LangPickerMenu As ContextMenuStrip
    Friend WithEvents ItaItem As ToolStripMenuItem
    Friend WithEvents EngItem As ToolStripMenuItem
    Friend WithEvents EspItem As ToolStripMenuItem
    Friend WithEvents FraItem As ToolStripMenuItem
    Friend WithEvents VarEngParMesgLabel As Label

    'Form overrides dispose to clean up the component list.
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


    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.SaveSectDialog = New System.Windows.Forms.SaveFileDialog()
        Me.OpenSectDialog = New System.Windows.Forms.OpenFileDialog()
        Me.SaveReportDialog = New System.Windows.Forms.SaveFileDialog()
        Me.SceltaClsCombo = New System.Windows.Forms.ComboBox()
        Me.SceltaRinfClsCombo = New System.Windows.Forms.ComboBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.SceltaAccArmCombo = New System.Windows.Forms.ComboBox()
        Me.SceltaLcClsCombo = New System.Windows.Forms.ComboBox()
        Me.Zgc = New ZedGraph.ZedGraphControl()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel()
        Me.Camps = New System.Windows.Forms.DataGridView()
        Me.Camp = New System.Windows.Forms.NumericUpDown()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.MfV = New System.Windows.Forms.NumericUpDown()
        Me.MiV = New System.Windows.Forms.NumericUpDown()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.VerificaButton = New System.Windows.Forms.Button()
        Me.NumColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LuceColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.LecaPic = New System.Windows.Forms.PictureBox()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.IrrigButton = New System.Windows.Forms.Button()
        Me.RelButton = New System.Windows.Forms.Button()
        Me.LoadsButton = New System.Windows.Forms.Button()
        Me.RebarButton = New System.Windows.Forms.Button()
        Me.GeomButton = New System.Windows.Forms.Button()
        Me.MatButton = New System.Windows.Forms.Button()
        Me.CommandBar = New System.Windows.Forms.Panel()
        Me.SiteButton = New System.Windows.Forms.Button()
        Me.OpenSectsFileButton = New System.Windows.Forms.Button()
        Me.ParametersButton = New System.Windows.Forms.Button()
        Me.GuidaButton = New System.Windows.Forms.Button()
        Me.SaveSectsButton = New System.Windows.Forms.Button()
        Me.NewFileButton = New System.Windows.Forms.Button()
        Me.LatTabs = New System.Windows.Forms.TabControl()
        Me.MatTab = New System.Windows.Forms.TabPage()
        Me.GeomTab = New System.Windows.Forms.TabPage()
        Me.ArmTab = New System.Windows.Forms.TabPage()
        Me.LoadTab = New System.Windows.Forms.TabPage()
        Me.IrrigTab = New System.Windows.Forms.TabPage()
        Me.ApplyGeomButton = New System.Windows.Forms.Button()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.RisTab = New System.Windows.Forms.TabPage()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Vsd = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Msdn = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Msdp = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.PanelButts = New System.Windows.Forms.Panel()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.ClasseClsCombo = New System.Windows.Forms.ComboBox()
        Me.ClsFcGroup = New System.Windows.Forms.GroupBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Fcls = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.ClasseAccCombo = New System.Windows.Forms.ComboBox()
        Me.AccFcGroup = New System.Windows.Forms.GroupBox()
        Me.SceltaLcAccCombo = New System.Windows.Forms.ComboBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Facc = New System.Windows.Forms.Label()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.Vrd = New System.Windows.Forms.Label()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Mrdn = New System.Windows.Forms.Label()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Mrdp = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.DiagrButton = New System.Windows.Forms.Button()
        Me.GDataGrid = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.UnitdColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.RigJCombo = New System.Windows.Forms.ComboBox()
        Me.RigICombo = New System.Windows.Forms.ComboBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.DiffArmCheck = New System.Windows.Forms.CheckBox()
        Me.CurrCampUpDown = New System.Windows.Forms.NumericUpDown()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Bar1UpDown = New System.Windows.Forms.NumericUpDown()
        Me.Diam1Combo = New System.Windows.Forms.ComboBox()
        Me.AddBarsButton = New System.Windows.Forms.Button()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Diam2Combo = New System.Windows.Forms.ComboBox()
        Me.Bar2UpDown = New System.Windows.Forms.NumericUpDown()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.G1n = New System.Windows.Forms.Label()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.G1 = New System.Windows.Forms.Label()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.Qdist = New System.Windows.Forms.Label()
        Me.QvarUpDown = New System.Windows.Forms.NumericUpDown()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.GotherUpDown = New System.Windows.Forms.NumericUpDown()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.ApplicaArmButton = New System.Windows.Forms.Button()
        Me.ApplicaCarichiButton = New System.Windows.Forms.Button()
        Me.Label58 = New System.Windows.Forms.Label()
        Me.Gsott = New System.Windows.Forms.Label()
        Me.SottofondoUpDown = New System.Windows.Forms.NumericUpDown()
        Me.Label60 = New System.Windows.Forms.Label()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.Gmass = New System.Windows.Forms.Label()
        Me.MassettoUpDown = New System.Windows.Forms.NumericUpDown()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.LoadParamLink = New System.Windows.Forms.LinkLabel()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.CalcolaButton = New System.Windows.Forms.Button()
        Me.ChV = New System.Windows.Forms.Label()
        Me.ChMn = New System.Windows.Forms.Label()
        Me.ChMp = New System.Windows.Forms.Label()
        Me.IrrGeomGrid = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.IrrTypeCombo = New System.Windows.Forms.ComboBox()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.IrrCUpDown = New System.Windows.Forms.NumericUpDown()
        Me.Label59 = New System.Windows.Forms.Label()
        Me.ImgIrrig = New System.Windows.Forms.PictureBox()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Label61 = New System.Windows.Forms.Label()
        Me.Label62 = New System.Windows.Forms.Label()
        Me.Label63 = New System.Windows.Forms.Label()
        Me.Label64 = New System.Windows.Forms.Label()
        Me.Dirr2Combo = New System.Windows.Forms.ComboBox()
        Me.Nirr2UpDown = New System.Windows.Forms.NumericUpDown()
        Me.Dirr1Combo = New System.Windows.Forms.ComboBox()
        Me.Label65 = New System.Windows.Forms.Label()
        Me.Label66 = New System.Windows.Forms.Label()
        Me.Nirr1UpDown = New System.Windows.Forms.NumericUpDown()
        Me.IrrArmGrid = New System.Windows.Forms.DataGridView()
        Me.ApplyIrrRebButton = New System.Windows.Forms.Button()
        Me.IrrCheckingButton = New System.Windows.Forms.Button()
        Me.IrrigRisTab = New System.Windows.Forms.TabPage()
        Me.InfoButton = New System.Windows.Forms.Button()
        Me.Label67 = New System.Windows.Forms.Label()
        Me.GroupBox8 = New System.Windows.Forms.GroupBox()
        Me.GroupBox9 = New System.Windows.Forms.GroupBox()
        Me.IrrRv = New System.Windows.Forms.Label()
        Me.IrrRmn = New System.Windows.Forms.Label()
        Me.IrrRmp = New System.Windows.Forms.Label()
        Me.CalcolaIrrigButton = New System.Windows.Forms.Button()
        Me.Label78 = New System.Windows.Forms.Label()
        Me.IrrVrd = New System.Windows.Forms.Label()
        Me.Label80 = New System.Windows.Forms.Label()
        Me.Label81 = New System.Windows.Forms.Label()
        Me.IrrMrdn = New System.Windows.Forms.Label()
        Me.Label83 = New System.Windows.Forms.Label()
        Me.Label84 = New System.Windows.Forms.Label()
        Me.IrrMrdp = New System.Windows.Forms.Label()
        Me.Label86 = New System.Windows.Forms.Label()
        Me.Label87 = New System.Windows.Forms.Label()
        Me.IrrVsd = New System.Windows.Forms.Label()
        Me.Label89 = New System.Windows.Forms.Label()
        Me.Label90 = New System.Windows.Forms.Label()
        Me.IrrMsdn = New System.Windows.Forms.Label()
        Me.Label92 = New System.Windows.Forms.Label()
        Me.Label93 = New System.Windows.Forms.Label()
        Me.IrrMsdp = New System.Windows.Forms.Label()
        Me.Label95 = New System.Windows.Forms.Label()
        Me.CenterPlotButton = New System.Windows.Forms.Button()
        Me.CopyPlotButton = New System.Windows.Forms.Button()
        Me.SoloStrCheck = New System.Windows.Forms.CheckBox()
        Me.Vwarn = New System.Windows.Forms.PictureBox()
        Me.MnWarn = New System.Windows.Forms.PictureBox()
        Me.MpWarn = New System.Windows.Forms.PictureBox()
        Me.ToolTipMp = New System.Windows.Forms.ToolTip(Me.components)
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.BarreIrrTab = New System.Windows.Forms.TabPage()
        Me.StaffeIrrTab = New System.Windows.Forms.TabPage()
        Me.Label100 = New System.Windows.Forms.Label()
        Me.Label101 = New System.Windows.Forms.Label()
        Me.StBracciaIrrUpDown = New System.Windows.Forms.NumericUpDown()
        Me.Label97 = New System.Windows.Forms.Label()
        Me.Label98 = New System.Windows.Forms.Label()
        Me.Label99 = New System.Windows.Forms.Label()
        Me.StDiamIrrCombo = New System.Windows.Forms.ComboBox()
        Me.Rcls = New Extensions.NumericUpDownText()
        Me.Racc = New Extensions.NumericUpDownText()
        Me.FCcls = New Extensions.NumericUpDownText()
        Me.FCacc = New Extensions.NumericUpDownText()
        Me.AreaB = New Extensions.NumericUpDownText()
        Me.IrrArea = New Extensions.NumericUpDownText()
        Me.SalvaStaffeButton = New System.Windows.Forms.Button()
        Me.IrrCurrCampUpDown = New System.Windows.Forms.NumericUpDown()
        Me.Label68 = New System.Windows.Forms.Label()
        Me.StPassoIrr = New Extensions.NumericUpDownText()
        Me.IrrManualPicture = New System.Windows.Forms.PictureBox()
        Me.ApplicaIrrigCheck = New System.Windows.Forms.CheckBox()
        Me.Wsott = New System.Windows.Forms.Label()
        Me.Wmass = New System.Windows.Forms.Label()
        Me.InSpessoreLtauPanel = New System.Windows.Forms.Panel()
        Me.BIrrInSpess = New Extensions.NumericUpDownText()
        Me.Label102 = New System.Windows.Forms.Label()
        Me.IrrRtau = New System.Windows.Forms.Label()
        Me.MVplotIrrButton = New System.Windows.Forms.Button()
        Me.Label72 = New System.Windows.Forms.Label()
        Me.IrrTaurd = New System.Windows.Forms.Label()
        Me.Label74 = New System.Windows.Forms.Label()
        Me.Label75 = New System.Windows.Forms.Label()
        Me.IrrTausd = New System.Windows.Forms.Label()
        Me.Label77 = New System.Windows.Forms.Label()
        Me.ApplyAllegCheck = New System.Windows.Forms.CheckBox()
        Me.QIrr = New System.Windows.Forms.Label()
        Me.Label69 = New System.Windows.Forms.Label()
        Me.Label70 = New System.Windows.Forms.Label()
        Me.Staff = New System.Windows.Forms.Label()
        Me.MatApplyButton = New System.Windows.Forms.Button()
        Me.EBarsGrid = New Extensions.FixedDataGridView()
        Me.NConcioCombo = New System.Windows.Forms.ComboBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ConnPanel = New System.Windows.Forms.Panel()
        Me.SceltaConnCombo = New System.Windows.Forms.ComboBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.TableConnButton = New System.Windows.Forms.Button()
        Me.ScorrPanel = New System.Windows.Forms.Panel()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.Tausd = New System.Windows.Forms.Label()
        Me.ChTau = New System.Windows.Forms.Label()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.Taurd = New System.Windows.Forms.Label()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.WarnChimicoPanel = New System.Windows.Forms.Panel()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.LangSplitButton = New Extensions.SplitControl.SplitButton()
        Me.LangPickerMenu = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ItaItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EngItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EspItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FraItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.VarEngParMesgLabel = New System.Windows.Forms.Label()
        Me.SceltaClsCombo.Name = "SceltaClsCombo"
        Me.SceltaRinfClsCombo.Name = "SceltaRinfClsCombo"
        Me.Label4.Name = "Label4"
        Me.Label4.Text = "Label4"
        Me.SceltaAccArmCombo.Name = "SceltaAccArmCombo"
        Me.SceltaLcClsCombo.Name = "SceltaLcClsCombo"
        Me.Zgc.Name = "Zgc"
        Me.Label5.Name = "Label5"
        Me.Label5.Text = "Label5"
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Text = "LinkLabel1"
        Me.Camps.Name = "Camps"
        Me.Camp.Name = "Camp"
        Me.Label22.Name = "Label22"
        Me.Label22.Text = "Label22"
        Me.MfV.Name = "MfV"
        Me.MiV.Name = "MiV"
        Me.Label35.Name = "Label35"
        Me.Label35.Text = "Label35"
        Me.Label32.Name = "Label32"
        Me.Label32.Text = "Label32"
        Me.VerificaButton.Name = "VerificaButton"
        Me.VerificaButton.Text = "VerificaButton"
        Me.Panel1.Name = "Panel1"
        Me.LecaPic.Name = "LecaPic"
        Me.Panel2.Name = "Panel2"
        Me.IrrigButton.Name = "IrrigButton"
        Me.IrrigButton.Text = "IrrigButton"
        Me.RelButton.Name = "RelButton"
        Me.RelButton.Text = "RelButton"
        Me.LoadsButton.Name = "LoadsButton"
        Me.LoadsButton.Text = "LoadsButton"
        Me.RebarButton.Name = "RebarButton"
        Me.RebarButton.Text = "RebarButton"
        Me.GeomButton.Name = "GeomButton"
        Me.GeomButton.Text = "GeomButton"
        Me.MatButton.Name = "MatButton"
        Me.MatButton.Text = "MatButton"
        Me.CommandBar.Name = "CommandBar"
        Me.SiteButton.Name = "SiteButton"
        Me.SiteButton.Text = "SiteButton"
        Me.OpenSectsFileButton.Name = "OpenSectsFileButton"
        Me.OpenSectsFileButton.Text = "OpenSectsFileButton"
        Me.ParametersButton.Name = "ParametersButton"
        Me.ParametersButton.Text = "ParametersButton"
        Me.GuidaButton.Name = "GuidaButton"
        Me.GuidaButton.Text = "GuidaButton"
        Me.SaveSectsButton.Name = "SaveSectsButton"
        Me.SaveSectsButton.Text = "SaveSectsButton"
        Me.NewFileButton.Name = "NewFileButton"
        Me.NewFileButton.Text = "NewFileButton"
        Me.LatTabs.Name = "LatTabs"
        Me.MatTab.Name = "MatTab"
        Me.MatTab.Text = "MatTab"
        Me.MatTab.AutoScroll = True
        Me.GeomTab.Name = "GeomTab"
        Me.GeomTab.Text = "GeomTab"
        Me.GeomTab.AutoScroll = True
        Me.ArmTab.Name = "ArmTab"
        Me.ArmTab.Text = "ArmTab"
        Me.ArmTab.AutoScroll = True
        Me.LoadTab.Name = "LoadTab"
        Me.LoadTab.Text = "LoadTab"
        Me.LoadTab.AutoScroll = True
        Me.IrrigTab.Name = "IrrigTab"
        Me.IrrigTab.Text = "IrrigTab"
        Me.IrrigTab.AutoScroll = True
        Me.ApplyGeomButton.Name = "ApplyGeomButton"
        Me.ApplyGeomButton.Text = "ApplyGeomButton"
        Me.Label14.Name = "Label14"
        Me.Label14.Text = "Label14"
        Me.RisTab.Name = "RisTab"
        Me.RisTab.Text = "RisTab"
        Me.RisTab.AutoScroll = True
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Text = "GroupBox3"
        Me.Label27.Name = "Label27"
        Me.Label27.Text = "Label27"
        Me.Vsd.Name = "Vsd"
        Me.Vsd.Text = "Vsd"
        Me.Label34.Name = "Label34"
        Me.Label34.Text = "Label34"
        Me.Label31.Name = "Label31"
        Me.Label31.Text = "Label31"
        Me.Msdn.Name = "Msdn"
        Me.Msdn.Text = "Msdn"
        Me.Label33.Name = "Label33"
        Me.Label33.Text = "Label33"
        Me.Label30.Name = "Label30"
        Me.Label30.Text = "Label30"
        Me.Msdp.Name = "Msdp"
        Me.Msdp.Text = "Msdp"
        Me.Label28.Name = "Label28"
        Me.Label28.Text = "Label28"
        Me.PanelButts.Name = "PanelButts"
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Text = "GroupBox1"
        Me.ClasseClsCombo.Name = "ClasseClsCombo"
        Me.ClsFcGroup.Name = "ClsFcGroup"
        Me.ClsFcGroup.Text = "ClsFcGroup"
        Me.Label3.Name = "Label3"
        Me.Label3.Text = "Label3"
        Me.Label1.Name = "Label1"
        Me.Label1.Text = "Label1"
        Me.Fcls.Name = "Fcls"
        Me.Fcls.Text = "Fcls"
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Text = "GroupBox2"
        Me.Label2.Name = "Label2"
        Me.Label2.Text = "Label2"
        Me.ClasseAccCombo.Name = "ClasseAccCombo"
        Me.AccFcGroup.Name = "AccFcGroup"
        Me.AccFcGroup.Text = "AccFcGroup"
        Me.SceltaLcAccCombo.Name = "SceltaLcAccCombo"
        Me.Label16.Name = "Label16"
        Me.Label16.Text = "Label16"
        Me.Label17.Name = "Label17"
        Me.Label17.Text = "Label17"
        Me.Facc.Name = "Facc"
        Me.Facc.Text = "Facc"
        Me.Label37.Name = "Label37"
        Me.Label37.Text = "Label37"
        Me.Vrd.Name = "Vrd"
        Me.Vrd.Text = "Vrd"
        Me.Label39.Name = "Label39"
        Me.Label39.Text = "Label39"
        Me.Label20.Name = "Label20"
        Me.Label20.Text = "Label20"
        Me.Mrdn.Name = "Mrdn"
        Me.Mrdn.Text = "Mrdn"
        Me.Label36.Name = "Label36"
        Me.Label36.Text = "Label36"
        Me.Label15.Name = "Label15"
        Me.Label15.Text = "Label15"
        Me.Mrdp.Name = "Mrdp"
        Me.Mrdp.Text = "Mrdp"
        Me.Label19.Name = "Label19"
        Me.Label19.Text = "Label19"
        Me.DiagrButton.Name = "DiagrButton"
        Me.DiagrButton.Text = "DiagrButton"
        Me.GDataGrid.Name = "GDataGrid"
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Text = "GroupBox6"
        Me.RigJCombo.Name = "RigJCombo"
        Me.RigICombo.Name = "RigICombo"
        Me.Label6.Name = "Label6"
        Me.Label6.Text = "Label6"
        Me.Label25.Name = "Label25"
        Me.Label25.Text = "Label25"
        Me.Label24.Name = "Label24"
        Me.Label24.Text = "Label24"
        Me.DiffArmCheck.Name = "DiffArmCheck"
        Me.DiffArmCheck.Text = "DiffArmCheck"
        Me.CurrCampUpDown.Name = "CurrCampUpDown"
        Me.Label9.Name = "Label9"
        Me.Label9.Text = "Label9"
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Text = "GroupBox7"
        Me.Label11.Name = "Label11"
        Me.Label11.Text = "Label11"
        Me.Label10.Name = "Label10"
        Me.Label10.Text = "Label10"
        Me.Bar1UpDown.Name = "Bar1UpDown"
        Me.Diam1Combo.Name = "Diam1Combo"
        Me.AddBarsButton.Name = "AddBarsButton"
        Me.AddBarsButton.Text = "AddBarsButton"
        Me.Label21.Name = "Label21"
        Me.Label21.Text = "Label21"
        Me.Label18.Name = "Label18"
        Me.Label18.Text = "Label18"
        Me.Label13.Name = "Label13"
        Me.Label13.Text = "Label13"
        Me.Label12.Name = "Label12"
        Me.Label12.Text = "Label12"
        Me.Diam2Combo.Name = "Diam2Combo"
        Me.Bar2UpDown.Name = "Bar2UpDown"
        Me.PictureBox2.Name = "PictureBox2"
        Me.Label50.Name = "Label50"
        Me.Label50.Text = "Label50"
        Me.Label49.Name = "Label49"
        Me.Label49.Text = "Label49"
        Me.Label47.Name = "Label47"
        Me.Label47.Text = "Label47"
        Me.G1n.Name = "G1n"
        Me.G1n.Text = "G1n"
        Me.Label46.Name = "Label46"
        Me.Label46.Text = "Label46"
        Me.Label44.Name = "Label44"
        Me.Label44.Text = "Label44"
        Me.G1.Name = "G1"
        Me.G1.Text = "G1"
        Me.Label38.Name = "Label38"
        Me.Label38.Text = "Label38"
        Me.Qdist.Name = "Qdist"
        Me.Qdist.Text = "Qdist"
        Me.QvarUpDown.Name = "QvarUpDown"
        Me.Label54.Name = "Label54"
        Me.Label54.Text = "Label54"
        Me.Label53.Name = "Label53"
        Me.Label53.Text = "Label53"
        Me.GotherUpDown.Name = "GotherUpDown"
        Me.Label52.Name = "Label52"
        Me.Label52.Text = "Label52"
        Me.Label51.Name = "Label51"
        Me.Label51.Text = "Label51"
        Me.ApplicaArmButton.Name = "ApplicaArmButton"
        Me.ApplicaArmButton.Text = "ApplicaArmButton"
        Me.ApplicaCarichiButton.Name = "ApplicaCarichiButton"
        Me.ApplicaCarichiButton.Text = "ApplicaCarichiButton"
        Me.Label58.Name = "Label58"
        Me.Label58.Text = "Label58"
        Me.Gsott.Name = "Gsott"
        Me.Gsott.Text = "Gsott"
        Me.SottofondoUpDown.Name = "SottofondoUpDown"
        Me.Label60.Name = "Label60"
        Me.Label60.Text = "Label60"
        Me.Label56.Name = "Label56"
        Me.Label56.Text = "Label56"
        Me.Gmass.Name = "Gmass"
        Me.Gmass.Text = "Gmass"
        Me.MassettoUpDown.Name = "MassettoUpDown"
        Me.Label55.Name = "Label55"
        Me.Label55.Text = "Label55"
        Me.LoadParamLink.Name = "LoadParamLink"
        Me.LoadParamLink.Text = "LoadParamLink"
        Me.Label48.Name = "Label48"
        Me.Label48.Text = "Label48"
        Me.Label41.Name = "Label41"
        Me.Label41.Text = "Label41"
        Me.CalcolaButton.Name = "CalcolaButton"
        Me.CalcolaButton.Text = "CalcolaButton"
        Me.ChV.Name = "ChV"
        Me.ChV.Text = "ChV"
        Me.ChMn.Name = "ChMn"
        Me.ChMn.Text = "ChMn"
        Me.ChMp.Name = "ChMp"
        Me.ChMp.Text = "ChMp"
        Me.IrrGeomGrid.Name = "IrrGeomGrid"
        Me.IrrTypeCombo.Name = "IrrTypeCombo"
        Me.Panel4.Name = "Panel4"
        Me.IrrCUpDown.Name = "IrrCUpDown"
        Me.Label59.Name = "Label59"
        Me.Label59.Text = "Label59"
        Me.ImgIrrig.Name = "ImgIrrig"
        Me.Button3.Name = "Button3"
        Me.Button3.Text = "Button3"
        Me.Label61.Name = "Label61"
        Me.Label61.Text = "Label61"
        Me.Label62.Name = "Label62"
        Me.Label62.Text = "Label62"
        Me.Label63.Name = "Label63"
        Me.Label63.Text = "Label63"
        Me.Label64.Name = "Label64"
        Me.Label64.Text = "Label64"
        Me.Dirr2Combo.Name = "Dirr2Combo"
        Me.Nirr2UpDown.Name = "Nirr2UpDown"
        Me.Dirr1Combo.Name = "Dirr1Combo"
        Me.Label65.Name = "Label65"
        Me.Label65.Text = "Label65"
        Me.Label66.Name = "Label66"
        Me.Label66.Text = "Label66"
        Me.Nirr1UpDown.Name = "Nirr1UpDown"
        Me.IrrArmGrid.Name = "IrrArmGrid"
        Me.ApplyIrrRebButton.Name = "ApplyIrrRebButton"
        Me.ApplyIrrRebButton.Text = "ApplyIrrRebButton"
        Me.IrrCheckingButton.Name = "IrrCheckingButton"
        Me.IrrCheckingButton.Text = "IrrCheckingButton"
        Me.IrrigRisTab.Name = "IrrigRisTab"
        Me.IrrigRisTab.Text = "IrrigRisTab"
        Me.IrrigRisTab.AutoScroll = True
        Me.InfoButton.Name = "InfoButton"
        Me.InfoButton.Text = "InfoButton"
        Me.Label67.Name = "Label67"
        Me.Label67.Text = "Label67"
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Text = "GroupBox8"
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Text = "GroupBox9"
        Me.IrrRv.Name = "IrrRv"
        Me.IrrRv.Text = "IrrRv"
        Me.IrrRmn.Name = "IrrRmn"
        Me.IrrRmn.Text = "IrrRmn"
        Me.IrrRmp.Name = "IrrRmp"
        Me.IrrRmp.Text = "IrrRmp"
        Me.CalcolaIrrigButton.Name = "CalcolaIrrigButton"
        Me.CalcolaIrrigButton.Text = "CalcolaIrrigButton"
        Me.Label78.Name = "Label78"
        Me.Label78.Text = "Label78"
        Me.IrrVrd.Name = "IrrVrd"
        Me.IrrVrd.Text = "IrrVrd"
        Me.Label80.Name = "Label80"
        Me.Label80.Text = "Label80"
        Me.Label81.Name = "Label81"
        Me.Label81.Text = "Label81"
        Me.IrrMrdn.Name = "IrrMrdn"
        Me.IrrMrdn.Text = "IrrMrdn"
        Me.Label83.Name = "Label83"
        Me.Label83.Text = "Label83"
        Me.Label84.Name = "Label84"
        Me.Label84.Text = "Label84"
        Me.IrrMrdp.Name = "IrrMrdp"
        Me.IrrMrdp.Text = "IrrMrdp"
        Me.Label86.Name = "Label86"
        Me.Label86.Text = "Label86"
        Me.Label87.Name = "Label87"
        Me.Label87.Text = "Label87"
        Me.IrrVsd.Name = "IrrVsd"
        Me.IrrVsd.Text = "IrrVsd"
        Me.Label89.Name = "Label89"
        Me.Label89.Text = "Label89"
        Me.Label90.Name = "Label90"
        Me.Label90.Text = "Label90"
        Me.IrrMsdn.Name = "IrrMsdn"
        Me.IrrMsdn.Text = "IrrMsdn"
        Me.Label92.Name = "Label92"
        Me.Label92.Text = "Label92"
        Me.Label93.Name = "Label93"
        Me.Label93.Text = "Label93"
        Me.IrrMsdp.Name = "IrrMsdp"
        Me.IrrMsdp.Text = "IrrMsdp"
        Me.Label95.Name = "Label95"
        Me.Label95.Text = "Label95"
        Me.CenterPlotButton.Name = "CenterPlotButton"
        Me.CenterPlotButton.Text = "CenterPlotButton"
        Me.CopyPlotButton.Name = "CopyPlotButton"
        Me.CopyPlotButton.Text = "CopyPlotButton"
        Me.SoloStrCheck.Name = "SoloStrCheck"
        Me.SoloStrCheck.Text = "SoloStrCheck"
        Me.Vwarn.Name = "Vwarn"
        Me.MnWarn.Name = "MnWarn"
        Me.MpWarn.Name = "MpWarn"
        Me.TabControl1.Name = "TabControl1"
        Me.BarreIrrTab.Name = "BarreIrrTab"
        Me.BarreIrrTab.Text = "BarreIrrTab"
        Me.BarreIrrTab.AutoScroll = True
        Me.StaffeIrrTab.Name = "StaffeIrrTab"
        Me.StaffeIrrTab.Text = "StaffeIrrTab"
        Me.StaffeIrrTab.AutoScroll = True
        Me.Label100.Name = "Label100"
        Me.Label100.Text = "Label100"
        Me.Label101.Name = "Label101"
        Me.Label101.Text = "Label101"
        Me.StBracciaIrrUpDown.Name = "StBracciaIrrUpDown"
        Me.Label97.Name = "Label97"
        Me.Label97.Text = "Label97"
        Me.Label98.Name = "Label98"
        Me.Label98.Text = "Label98"
        Me.Label99.Name = "Label99"
        Me.Label99.Text = "Label99"
        Me.StDiamIrrCombo.Name = "StDiamIrrCombo"
        Me.Rcls.Name = "Rcls"
        Me.Racc.Name = "Racc"
        Me.FCcls.Name = "FCcls"
        Me.FCacc.Name = "FCacc"
        Me.AreaB.Name = "AreaB"
        Me.IrrArea.Name = "IrrArea"
        Me.SalvaStaffeButton.Name = "SalvaStaffeButton"
        Me.SalvaStaffeButton.Text = "SalvaStaffeButton"
        Me.IrrCurrCampUpDown.Name = "IrrCurrCampUpDown"
        Me.Label68.Name = "Label68"
        Me.Label68.Text = "Label68"
        Me.StPassoIrr.Name = "StPassoIrr"
        Me.IrrManualPicture.Name = "IrrManualPicture"
        Me.ApplicaIrrigCheck.Name = "ApplicaIrrigCheck"
        Me.ApplicaIrrigCheck.Text = "ApplicaIrrigCheck"
        Me.Wsott.Name = "Wsott"
        Me.Wsott.Text = "Wsott"
        Me.Wmass.Name = "Wmass"
        Me.Wmass.Text = "Wmass"
        Me.InSpessoreLtauPanel.Name = "InSpessoreLtauPanel"
        Me.BIrrInSpess.Name = "BIrrInSpess"
        Me.Label102.Name = "Label102"
        Me.Label102.Text = "Label102"
        Me.IrrRtau.Name = "IrrRtau"
        Me.IrrRtau.Text = "IrrRtau"
        Me.MVplotIrrButton.Name = "MVplotIrrButton"
        Me.MVplotIrrButton.Text = "MVplotIrrButton"
        Me.Label72.Name = "Label72"
        Me.Label72.Text = "Label72"
        Me.IrrTaurd.Name = "IrrTaurd"
        Me.IrrTaurd.Text = "IrrTaurd"
        Me.Label74.Name = "Label74"
        Me.Label74.Text = "Label74"
        Me.Label75.Name = "Label75"
        Me.Label75.Text = "Label75"
        Me.IrrTausd.Name = "IrrTausd"
        Me.IrrTausd.Text = "IrrTausd"
        Me.Label77.Name = "Label77"
        Me.Label77.Text = "Label77"
        Me.ApplyAllegCheck.Name = "ApplyAllegCheck"
        Me.ApplyAllegCheck.Text = "ApplyAllegCheck"
        Me.QIrr.Name = "QIrr"
        Me.QIrr.Text = "QIrr"
        Me.Label69.Name = "Label69"
        Me.Label69.Text = "Label69"
        Me.Label70.Name = "Label70"
        Me.Label70.Text = "Label70"
        Me.Staff.Name = "Staff"
        Me.Staff.Text = "Staff"
        Me.MatApplyButton.Name = "MatApplyButton"
        Me.MatApplyButton.Text = "MatApplyButton"
        Me.EBarsGrid.Name = "EBarsGrid"
        Me.NConcioCombo.Name = "NConcioCombo"
        Me.Label7.Name = "Label7"
        Me.Label7.Text = "Label7"
        Me.ConnPanel.Name = "ConnPanel"
        Me.SceltaConnCombo.Name = "SceltaConnCombo"
        Me.Label8.Name = "Label8"
        Me.Label8.Text = "Label8"
        Me.TableConnButton.Name = "TableConnButton"
        Me.TableConnButton.Text = "TableConnButton"
        Me.ScorrPanel.Name = "ScorrPanel"
        Me.Label45.Name = "Label45"
        Me.Label45.Text = "Label45"
        Me.Tausd.Name = "Tausd"
        Me.Tausd.Text = "Tausd"
        Me.ChTau.Name = "ChTau"
        Me.ChTau.Text = "ChTau"
        Me.Label43.Name = "Label43"
        Me.Label43.Text = "Label43"
        Me.Label42.Name = "Label42"
        Me.Label42.Text = "Label42"
        Me.Taurd.Name = "Taurd"
        Me.Taurd.Text = "Taurd"
        Me.Label40.Name = "Label40"
        Me.Label40.Text = "Label40"
        Me.WarnChimicoPanel.Name = "WarnChimicoPanel"
        Me.Label23.Name = "Label23"
        Me.Label23.Text = "Label23"
        Me.PictureBox1.Name = "PictureBox1"
        Me.LangSplitButton.Name = "LangSplitButton"
        Me.LangSplitButton.Text = "LangSplitButton"
        Me.LangPickerMenu.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ItaItem, Me.EngItem, Me.EspItem, Me.FraItem})
        Me.LangPickerMenu.Name = "LangPickerMenu"
        Me.LangSplitButton.ContextMenuStrip = Me.LangPickerMenu
        Me.ItaItem.Name = "ItaItem"
        Me.ItaItem.Text = "ItaItem"
        Me.EngItem.Name = "EngItem"
        Me.EngItem.Text = "EngItem"
        Me.EspItem.Name = "EspItem"
        Me.EspItem.Text = "EspItem"
        Me.FraItem.Name = "FraItem"
        Me.FraItem.Text = "FraItem"
        Me.VarEngParMesgLabel.Name = "VarEngParMesgLabel"
        Me.VarEngParMesgLabel.Text = "VarEngParMesgLabel"
        Me.CommandBar.Dock = System.Windows.Forms.DockStyle.Top
        Me.CommandBar.Height = 40
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel1.Height = 70
        Me.LatTabs.Dock = System.Windows.Forms.DockStyle.Left
        Me.LatTabs.Width = 560
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NewFileButton.Location = New System.Drawing.Point(4, 6)
        Me.NewFileButton.Size = New System.Drawing.Size(75, 30)
        Me.CommandBar.Controls.Add(Me.NewFileButton)
        Me.OpenSectsFileButton.Location = New System.Drawing.Point(82, 6)
        Me.OpenSectsFileButton.Size = New System.Drawing.Size(75, 30)
        Me.CommandBar.Controls.Add(Me.OpenSectsFileButton)
        Me.SaveSectsButton.Location = New System.Drawing.Point(160, 6)
        Me.SaveSectsButton.Size = New System.Drawing.Size(75, 30)
        Me.CommandBar.Controls.Add(Me.SaveSectsButton)
        Me.ParametersButton.Location = New System.Drawing.Point(238, 6)
        Me.ParametersButton.Size = New System.Drawing.Size(75, 30)
        Me.CommandBar.Controls.Add(Me.ParametersButton)
        Me.SiteButton.Location = New System.Drawing.Point(316, 6)
        Me.SiteButton.Size = New System.Drawing.Size(75, 30)
        Me.CommandBar.Controls.Add(Me.SiteButton)
        Me.MatButton.Location = New System.Drawing.Point(394, 6)
        Me.MatButton.Size = New System.Drawing.Size(75, 30)
        Me.CommandBar.Controls.Add(Me.MatButton)
        Me.GeomButton.Location = New System.Drawing.Point(472, 6)
        Me.GeomButton.Size = New System.Drawing.Size(75, 30)
        Me.CommandBar.Controls.Add(Me.GeomButton)
        Me.RebarButton.Location = New System.Drawing.Point(550, 6)
        Me.RebarButton.Size = New System.Drawing.Size(75, 30)
        Me.CommandBar.Controls.Add(Me.RebarButton)
        Me.LoadsButton.Location = New System.Drawing.Point(628, 6)
        Me.LoadsButton.Size = New System.Drawing.Size(75, 30)
        Me.CommandBar.Controls.Add(Me.LoadsButton)
        Me.RelButton.Location = New System.Drawing.Point(706, 6)
        Me.RelButton.Size = New System.Drawing.Size(75, 30)
        Me.CommandBar.Controls.Add(Me.RelButton)
        Me.IrrigButton.Location = New System.Drawing.Point(784, 6)
        Me.IrrigButton.Size = New System.Drawing.Size(75, 30)
        Me.CommandBar.Controls.Add(Me.IrrigButton)
        Me.GuidaButton.Location = New System.Drawing.Point(862, 6)
        Me.GuidaButton.Size = New System.Drawing.Size(75, 30)
        Me.CommandBar.Controls.Add(Me.GuidaButton)
        Me.InfoButton.Location = New System.Drawing.Point(940, 6)
        Me.InfoButton.Size = New System.Drawing.Size(75, 30)
        Me.CommandBar.Controls.Add(Me.InfoButton)
        Me.LangSplitButton.Location = New System.Drawing.Point(1018, 6)
        Me.LangSplitButton.Size = New System.Drawing.Size(75, 30)
        Me.CommandBar.Controls.Add(Me.LangSplitButton)
        Me.LecaPic.Location = New System.Drawing.Point(6, 6)
        Me.LecaPic.Size = New System.Drawing.Size(100, 60)
        Me.Panel1.Controls.Add(Me.LecaPic)
        Me.VarEngParMesgLabel.Location = New System.Drawing.Point(166, 6)
        Me.VarEngParMesgLabel.Size = New System.Drawing.Size(154, 22)
        Me.Panel1.Controls.Add(Me.VarEngParMesgLabel)
        Me.Zgc.Location = New System.Drawing.Point(6, 6)
        Me.Zgc.Size = New System.Drawing.Size(480, 360)
        Me.Panel2.Controls.Add(Me.Zgc)
        Me.CenterPlotButton.Location = New System.Drawing.Point(6, 372)
        Me.CenterPlotButton.Size = New System.Drawing.Size(154, 22)
        Me.Panel2.Controls.Add(Me.CenterPlotButton)
        Me.CopyPlotButton.Location = New System.Drawing.Point(166, 372)
        Me.CopyPlotButton.Size = New System.Drawing.Size(154, 22)
        Me.Panel2.Controls.Add(Me.CopyPlotButton)
        Me.SoloStrCheck.Location = New System.Drawing.Point(326, 372)
        Me.SoloStrCheck.Size = New System.Drawing.Size(154, 22)
        Me.Panel2.Controls.Add(Me.SoloStrCheck)
        Me.ClasseClsCombo.Location = New System.Drawing.Point(10, 20)
        Me.ClasseClsCombo.Size = New System.Drawing.Size(154, 22)
        Me.GroupBox1.Controls.Add(Me.ClasseClsCombo)
        Me.SceltaClsCombo.Location = New System.Drawing.Point(170, 20)
        Me.SceltaClsCombo.Size = New System.Drawing.Size(154, 22)
        Me.GroupBox1.Controls.Add(Me.SceltaClsCombo)
        Me.Label3.Location = New System.Drawing.Point(10, 20)
        Me.Label3.Size = New System.Drawing.Size(154, 22)
        Me.ClsFcGroup.Controls.Add(Me.Label3)
        Me.SceltaLcClsCombo.Location = New System.Drawing.Point(170, 20)
        Me.SceltaLcClsCombo.Size = New System.Drawing.Size(154, 22)
        Me.ClsFcGroup.Controls.Add(Me.SceltaLcClsCombo)
        Me.FCcls.Location = New System.Drawing.Point(330, 20)
        Me.FCcls.Size = New System.Drawing.Size(154, 22)
        Me.ClsFcGroup.Controls.Add(Me.FCcls)
        Me.Fcls.Location = New System.Drawing.Point(10, 48)
        Me.Fcls.Size = New System.Drawing.Size(154, 22)
        Me.ClsFcGroup.Controls.Add(Me.Fcls)
        Me.ClsFcGroup.Location = New System.Drawing.Point(10, 48)
        Me.ClsFcGroup.Size = New System.Drawing.Size(496, 80)
        Me.GroupBox1.Controls.Add(Me.ClsFcGroup)
        Me.Label1.Location = New System.Drawing.Point(10, 134)
        Me.Label1.Size = New System.Drawing.Size(154, 22)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.Rcls.Location = New System.Drawing.Point(170, 134)
        Me.Rcls.Size = New System.Drawing.Size(154, 22)
        Me.GroupBox1.Controls.Add(Me.Rcls)
        Me.GroupBox1.Location = New System.Drawing.Point(6, 6)
        Me.GroupBox1.Size = New System.Drawing.Size(518, 166)
        Me.MatTab.Controls.Add(Me.GroupBox1)
        Me.Label2.Location = New System.Drawing.Point(10, 20)
        Me.Label2.Size = New System.Drawing.Size(154, 22)
        Me.GroupBox2.Controls.Add(Me.Label2)
        Me.ClasseAccCombo.Location = New System.Drawing.Point(170, 20)
        Me.ClasseAccCombo.Size = New System.Drawing.Size(154, 22)
        Me.GroupBox2.Controls.Add(Me.ClasseAccCombo)
        Me.SceltaAccArmCombo.Location = New System.Drawing.Point(330, 20)
        Me.SceltaAccArmCombo.Size = New System.Drawing.Size(154, 22)
        Me.GroupBox2.Controls.Add(Me.SceltaAccArmCombo)
        Me.Label16.Location = New System.Drawing.Point(10, 20)
        Me.Label16.Size = New System.Drawing.Size(154, 22)
        Me.AccFcGroup.Controls.Add(Me.Label16)
        Me.SceltaLcAccCombo.Location = New System.Drawing.Point(170, 20)
        Me.SceltaLcAccCombo.Size = New System.Drawing.Size(154, 22)
        Me.AccFcGroup.Controls.Add(Me.SceltaLcAccCombo)
        Me.FCacc.Location = New System.Drawing.Point(330, 20)
        Me.FCacc.Size = New System.Drawing.Size(154, 22)
        Me.AccFcGroup.Controls.Add(Me.FCacc)
        Me.Facc.Location = New System.Drawing.Point(10, 48)
        Me.Facc.Size = New System.Drawing.Size(154, 22)
        Me.AccFcGroup.Controls.Add(Me.Facc)
        Me.AccFcGroup.Location = New System.Drawing.Point(10, 48)
        Me.AccFcGroup.Size = New System.Drawing.Size(496, 80)
        Me.GroupBox2.Controls.Add(Me.AccFcGroup)
        Me.Label17.Location = New System.Drawing.Point(10, 134)
        Me.Label17.Size = New System.Drawing.Size(154, 22)
        Me.GroupBox2.Controls.Add(Me.Label17)
        Me.Racc.Location = New System.Drawing.Point(170, 134)
        Me.Racc.Size = New System.Drawing.Size(154, 22)
        Me.GroupBox2.Controls.Add(Me.Racc)
        Me.GroupBox2.Location = New System.Drawing.Point(6, 178)
        Me.GroupBox2.Size = New System.Drawing.Size(518, 166)
        Me.MatTab.Controls.Add(Me.GroupBox2)
        Me.Label4.Location = New System.Drawing.Point(6, 350)
        Me.Label4.Size = New System.Drawing.Size(154, 22)
        Me.MatTab.Controls.Add(Me.Label4)
        Me.SceltaRinfClsCombo.Location = New System.Drawing.Point(166, 350)
        Me.SceltaRinfClsCombo.Size = New System.Drawing.Size(154, 22)
        Me.MatTab.Controls.Add(Me.SceltaRinfClsCombo)
        Me.Label5.Location = New System.Drawing.Point(326, 350)
        Me.Label5.Size = New System.Drawing.Size(154, 22)
        Me.MatTab.Controls.Add(Me.Label5)
        Me.LinkLabel1.Location = New System.Drawing.Point(6, 378)
        Me.LinkLabel1.Size = New System.Drawing.Size(154, 22)
        Me.MatTab.Controls.Add(Me.LinkLabel1)
        Me.Label8.Location = New System.Drawing.Point(6, 6)
        Me.Label8.Size = New System.Drawing.Size(154, 22)
        Me.ConnPanel.Controls.Add(Me.Label8)
        Me.SceltaConnCombo.Location = New System.Drawing.Point(166, 6)
        Me.SceltaConnCombo.Size = New System.Drawing.Size(154, 22)
        Me.ConnPanel.Controls.Add(Me.SceltaConnCombo)
        Me.TableConnButton.Location = New System.Drawing.Point(326, 6)
        Me.TableConnButton.Size = New System.Drawing.Size(154, 22)
        Me.ConnPanel.Controls.Add(Me.TableConnButton)
        Me.ConnPanel.Location = New System.Drawing.Point(6, 406)
        Me.ConnPanel.Size = New System.Drawing.Size(492, 38)
        Me.MatTab.Controls.Add(Me.ConnPanel)
        Me.PictureBox1.Location = New System.Drawing.Point(6, 6)
        Me.PictureBox1.Size = New System.Drawing.Size(100, 60)
        Me.WarnChimicoPanel.Controls.Add(Me.PictureBox1)
        Me.Label23.Location = New System.Drawing.Point(166, 6)
        Me.Label23.Size = New System.Drawing.Size(154, 22)
        Me.WarnChimicoPanel.Controls.Add(Me.Label23)
        Me.WarnChimicoPanel.Location = New System.Drawing.Point(6, 450)
        Me.WarnChimicoPanel.Size = New System.Drawing.Size(332, 76)
        Me.MatTab.Controls.Add(Me.WarnChimicoPanel)
        Me.MatApplyButton.Location = New System.Drawing.Point(6, 532)
        Me.MatApplyButton.Size = New System.Drawing.Size(154, 22)
        Me.MatTab.Controls.Add(Me.MatApplyButton)
        Me.Label22.Location = New System.Drawing.Point(6, 6)
        Me.Label22.Size = New System.Drawing.Size(154, 22)
        Me.GeomTab.Controls.Add(Me.Label22)
        Me.Camp.Location = New System.Drawing.Point(166, 6)
        Me.Camp.Size = New System.Drawing.Size(154, 22)
        Me.GeomTab.Controls.Add(Me.Camp)
        Me.Label35.Location = New System.Drawing.Point(326, 6)
        Me.Label35.Size = New System.Drawing.Size(154, 22)
        Me.GeomTab.Controls.Add(Me.Label35)
        Me.MiV.Location = New System.Drawing.Point(6, 34)
        Me.MiV.Size = New System.Drawing.Size(154, 22)
        Me.GeomTab.Controls.Add(Me.MiV)
        Me.Label32.Location = New System.Drawing.Point(166, 34)
        Me.Label32.Size = New System.Drawing.Size(154, 22)
        Me.GeomTab.Controls.Add(Me.Label32)
        Me.MfV.Location = New System.Drawing.Point(326, 34)
        Me.MfV.Size = New System.Drawing.Size(154, 22)
        Me.GeomTab.Controls.Add(Me.MfV)
        Me.NumColumn.HeaderText = "NumColumn"
        Me.NumColumn.Name = "NumColumn"
        Me.LuceColumn.HeaderText = "LuceColumn"
        Me.LuceColumn.Name = "LuceColumn"
        Me.Camps.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.NumColumn, Me.LuceColumn})
        Me.Camps.Location = New System.Drawing.Point(6, 62)
        Me.Camps.Size = New System.Drawing.Size(330, 150)
        Me.GeomTab.Controls.Add(Me.Camps)
        Me.Label14.Location = New System.Drawing.Point(6, 218)
        Me.Label14.Size = New System.Drawing.Size(154, 22)
        Me.GeomTab.Controls.Add(Me.Label14)
        Me.AreaB.Location = New System.Drawing.Point(166, 218)
        Me.AreaB.Size = New System.Drawing.Size(154, 22)
        Me.GeomTab.Controls.Add(Me.AreaB)
        Me.DataGridViewTextBoxColumn1.HeaderText = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn2.HeaderText = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.UnitdColumn.HeaderText = "UnitdColumn"
        Me.UnitdColumn.Name = "UnitdColumn"
        Me.GDataGrid.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.UnitdColumn})
        Me.GDataGrid.Location = New System.Drawing.Point(6, 246)
        Me.GDataGrid.Size = New System.Drawing.Size(330, 150)
        Me.GeomTab.Controls.Add(Me.GDataGrid)
        Me.ApplyGeomButton.Location = New System.Drawing.Point(6, 402)
        Me.ApplyGeomButton.Size = New System.Drawing.Size(154, 22)
        Me.GeomTab.Controls.Add(Me.ApplyGeomButton)
        Me.Label9.Location = New System.Drawing.Point(6, 6)
        Me.Label9.Size = New System.Drawing.Size(154, 22)
        Me.ArmTab.Controls.Add(Me.Label9)
        Me.CurrCampUpDown.Location = New System.Drawing.Point(166, 6)
        Me.CurrCampUpDown.Size = New System.Drawing.Size(154, 22)
        Me.ArmTab.Controls.Add(Me.CurrCampUpDown)
        Me.DiffArmCheck.Location = New System.Drawing.Point(326, 6)
        Me.DiffArmCheck.Size = New System.Drawing.Size(154, 22)
        Me.ArmTab.Controls.Add(Me.DiffArmCheck)
        Me.Label6.Location = New System.Drawing.Point(10, 20)
        Me.Label6.Size = New System.Drawing.Size(154, 22)
        Me.GroupBox6.Controls.Add(Me.Label6)
        Me.Label24.Location = New System.Drawing.Point(170, 20)
        Me.Label24.Size = New System.Drawing.Size(154, 22)
        Me.GroupBox6.Controls.Add(Me.Label24)
        Me.RigICombo.Location = New System.Drawing.Point(330, 20)
        Me.RigICombo.Size = New System.Drawing.Size(154, 22)
        Me.GroupBox6.Controls.Add(Me.RigICombo)
        Me.Label25.Location = New System.Drawing.Point(10, 48)
        Me.Label25.Size = New System.Drawing.Size(154, 22)
        Me.GroupBox6.Controls.Add(Me.Label25)
        Me.RigJCombo.Location = New System.Drawing.Point(170, 48)
        Me.RigJCombo.Size = New System.Drawing.Size(154, 22)
        Me.GroupBox6.Controls.Add(Me.RigJCombo)
        Me.GroupBox6.Location = New System.Drawing.Point(6, 34)
        Me.GroupBox6.Size = New System.Drawing.Size(496, 80)
        Me.ArmTab.Controls.Add(Me.GroupBox6)
        Me.Label10.Location = New System.Drawing.Point(10, 20)
        Me.Label10.Size = New System.Drawing.Size(154, 22)
        Me.GroupBox7.Controls.Add(Me.Label10)
        Me.Label11.Location = New System.Drawing.Point(170, 20)
        Me.Label11.Size = New System.Drawing.Size(154, 22)
        Me.GroupBox7.Controls.Add(Me.Label11)
        Me.Bar1UpDown.Location = New System.Drawing.Point(330, 20)
        Me.Bar1UpDown.Size = New System.Drawing.Size(154, 22)
        Me.GroupBox7.Controls.Add(Me.Bar1UpDown)
        Me.Diam1Combo.Location = New System.Drawing.Point(10, 48)
        Me.Diam1Combo.Size = New System.Drawing.Size(154, 22)
        Me.GroupBox7.Controls.Add(Me.Diam1Combo)
        Me.Label12.Location = New System.Drawing.Point(170, 48)
        Me.Label12.Size = New System.Drawing.Size(154, 22)
        Me.GroupBox7.Controls.Add(Me.Label12)
        Me.Label13.Location = New System.Drawing.Point(330, 48)
        Me.Label13.Size = New System.Drawing.Size(154, 22)
        Me.GroupBox7.Controls.Add(Me.Label13)
        Me.Bar2UpDown.Location = New System.Drawing.Point(10, 76)
        Me.Bar2UpDown.Size = New System.Drawing.Size(154, 22)
        Me.GroupBox7.Controls.Add(Me.Bar2UpDown)
        Me.Diam2Combo.Location = New System.Drawing.Point(170, 76)
        Me.Diam2Combo.Size = New System.Drawing.Size(154, 22)
        Me.GroupBox7.Controls.Add(Me.Diam2Combo)
        Me.Label18.Location = New System.Drawing.Point(330, 76)
        Me.Label18.Size = New System.Drawing.Size(154, 22)
        Me.GroupBox7.Controls.Add(Me.Label18)
        Me.Label21.Location = New System.Drawing.Point(10, 104)
        Me.Label21.Size = New System.Drawing.Size(154, 22)
        Me.GroupBox7.Controls.Add(Me.Label21)
        Me.AddBarsButton.Location = New System.Drawing.Point(170, 104)
        Me.AddBarsButton.Size = New System.Drawing.Size(154, 22)
        Me.GroupBox7.Controls.Add(Me.AddBarsButton)
        Me.GroupBox7.Location = New System.Drawing.Point(6, 120)
        Me.GroupBox7.Size = New System.Drawing.Size(496, 136)
        Me.ArmTab.Controls.Add(Me.GroupBox7)
        Me.PictureBox2.Location = New System.Drawing.Point(6, 262)
        Me.PictureBox2.Size = New System.Drawing.Size(100, 60)
        Me.ArmTab.Controls.Add(Me.PictureBox2)
        Me.Label7.Location = New System.Drawing.Point(166, 262)
        Me.Label7.Size = New System.Drawing.Size(154, 22)
        Me.ArmTab.Controls.Add(Me.Label7)
        Me.NConcioCombo.Location = New System.Drawing.Point(326, 262)
        Me.NConcioCombo.Size = New System.Drawing.Size(154, 22)
        Me.ArmTab.Controls.Add(Me.NConcioCombo)
        Me.DataGridViewTextBoxColumn8.HeaderText = "DataGridViewTextBoxColumn8"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        Me.DataGridViewTextBoxColumn9.HeaderText = "DataGridViewTextBoxColumn9"
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        Me.DataGridViewTextBoxColumn10.HeaderText = "DataGridViewTextBoxColumn10"
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        Me.EBarsGrid.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn8, Me.DataGridViewTextBoxColumn9, Me.DataGridViewTextBoxColumn10})
        Me.EBarsGrid.Location = New System.Drawing.Point(6, 328)
        Me.EBarsGrid.Size = New System.Drawing.Size(330, 150)
        Me.ArmTab.Controls.Add(Me.EBarsGrid)
        Me.ApplicaArmButton.Location = New System.Drawing.Point(6, 484)
        Me.ApplicaArmButton.Size = New System.Drawing.Size(154, 22)
        Me.ArmTab.Controls.Add(Me.ApplicaArmButton)
        Me.Label38.Location = New System.Drawing.Point(6, 6)
        Me.Label38.Size = New System.Drawing.Size(154, 22)
        Me.LoadTab.Controls.Add(Me.Label38)
        Me.G1.Location = New System.Drawing.Point(166, 6)
        Me.G1.Size = New System.Drawing.Size(154, 22)
        Me.LoadTab.Controls.Add(Me.G1)
        Me.Label44.Location = New System.Drawing.Point(326, 6)
        Me.Label44.Size = New System.Drawing.Size(154, 22)
        Me.LoadTab.Controls.Add(Me.Label44)
        Me.Label46.Location = New System.Drawing.Point(6, 34)
        Me.Label46.Size = New System.Drawing.Size(154, 22)
        Me.LoadTab.Controls.Add(Me.Label46)
        Me.G1n.Location = New System.Drawing.Point(166, 34)
        Me.G1n.Size = New System.Drawing.Size(154, 22)
        Me.LoadTab.Controls.Add(Me.G1n)
        Me.Label47.Location = New System.Drawing.Point(326, 34)
        Me.Label47.Size = New System.Drawing.Size(154, 22)
        Me.LoadTab.Controls.Add(Me.Label47)
        Me.Label55.Location = New System.Drawing.Point(6, 62)
        Me.Label55.Size = New System.Drawing.Size(154, 22)
        Me.LoadTab.Controls.Add(Me.Label55)
        Me.MassettoUpDown.Location = New System.Drawing.Point(166, 62)
        Me.MassettoUpDown.Size = New System.Drawing.Size(154, 22)
        Me.LoadTab.Controls.Add(Me.MassettoUpDown)
        Me.Gmass.Location = New System.Drawing.Point(326, 62)
        Me.Gmass.Size = New System.Drawing.Size(154, 22)
        Me.LoadTab.Controls.Add(Me.Gmass)
        Me.Label56.Location = New System.Drawing.Point(6, 90)
        Me.Label56.Size = New System.Drawing.Size(154, 22)
        Me.LoadTab.Controls.Add(Me.Label56)
        Me.Wmass.Location = New System.Drawing.Point(166, 90)
        Me.Wmass.Size = New System.Drawing.Size(154, 22)
        Me.LoadTab.Controls.Add(Me.Wmass)
        Me.Label60.Location = New System.Drawing.Point(326, 90)
        Me.Label60.Size = New System.Drawing.Size(154, 22)
        Me.LoadTab.Controls.Add(Me.Label60)
        Me.SottofondoUpDown.Location = New System.Drawing.Point(6, 118)
        Me.SottofondoUpDown.Size = New System.Drawing.Size(154, 22)
        Me.LoadTab.Controls.Add(Me.SottofondoUpDown)
        Me.Gsott.Location = New System.Drawing.Point(166, 118)
        Me.Gsott.Size = New System.Drawing.Size(154, 22)
        Me.LoadTab.Controls.Add(Me.Gsott)
        Me.Label58.Location = New System.Drawing.Point(326, 118)
        Me.Label58.Size = New System.Drawing.Size(154, 22)
        Me.LoadTab.Controls.Add(Me.Label58)
        Me.Wsott.Location = New System.Drawing.Point(6, 146)
        Me.Wsott.Size = New System.Drawing.Size(154, 22)
        Me.LoadTab.Controls.Add(Me.Wsott)
        Me.Label51.Location = New System.Drawing.Point(166, 146)
        Me.Label51.Size = New System.Drawing.Size(154, 22)
        Me.LoadTab.Controls.Add(Me.Label51)
        Me.GotherUpDown.Location = New System.Drawing.Point(326, 146)
        Me.GotherUpDown.Size = New System.Drawing.Size(154, 22)
        Me.LoadTab.Controls.Add(Me.GotherUpDown)
        Me.Label52.Location = New System.Drawing.Point(6, 174)
        Me.Label52.Size = New System.Drawing.Size(154, 22)
        Me.LoadTab.Controls.Add(Me.Label52)
        Me.Label53.Location = New System.Drawing.Point(166, 174)
        Me.Label53.Size = New System.Drawing.Size(154, 22)
        Me.LoadTab.Controls.Add(Me.Label53)
        Me.QvarUpDown.Location = New System.Drawing.Point(326, 174)
        Me.QvarUpDown.Size = New System.Drawing.Size(154, 22)
        Me.LoadTab.Controls.Add(Me.QvarUpDown)
        Me.Label54.Location = New System.Drawing.Point(6, 202)
        Me.Label54.Size = New System.Drawing.Size(154, 22)
        Me.LoadTab.Controls.Add(Me.Label54)
        Me.Label49.Location = New System.Drawing.Point(166, 202)
        Me.Label49.Size = New System.Drawing.Size(154, 22)
        Me.LoadTab.Controls.Add(Me.Label49)
        Me.Qdist.Location = New System.Drawing.Point(326, 202)
        Me.Qdist.Size = New System.Drawing.Size(154, 22)
        Me.LoadTab.Controls.Add(Me.Qdist)
        Me.Label50.Location = New System.Drawing.Point(6, 230)
        Me.Label50.Size = New System.Drawing.Size(154, 22)
        Me.LoadTab.Controls.Add(Me.Label50)
        Me.Label41.Location = New System.Drawing.Point(166, 230)
        Me.Label41.Size = New System.Drawing.Size(154, 22)
        Me.LoadTab.Controls.Add(Me.Label41)
        Me.Label48.Location = New System.Drawing.Point(326, 230)
        Me.Label48.Size = New System.Drawing.Size(154, 22)
        Me.LoadTab.Controls.Add(Me.Label48)
        Me.LoadParamLink.Location = New System.Drawing.Point(6, 258)
        Me.LoadParamLink.Size = New System.Drawing.Size(154, 22)
        Me.LoadTab.Controls.Add(Me.LoadParamLink)
        Me.ApplicaCarichiButton.Location = New System.Drawing.Point(166, 258)
        Me.ApplicaCarichiButton.Size = New System.Drawing.Size(154, 22)
        Me.LoadTab.Controls.Add(Me.ApplicaCarichiButton)
        Me.IrrTypeCombo.Location = New System.Drawing.Point(6, 6)
        Me.IrrTypeCombo.Size = New System.Drawing.Size(154, 22)
        Me.IrrigTab.Controls.Add(Me.IrrTypeCombo)
        Me.Label59.Location = New System.Drawing.Point(6, 6)
        Me.Label59.Size = New System.Drawing.Size(154, 22)
        Me.Panel4.Controls.Add(Me.Label59)
        Me.IrrCUpDown.Location = New System.Drawing.Point(166, 6)
        Me.IrrCUpDown.Size = New System.Drawing.Size(154, 22)
        Me.Panel4.Controls.Add(Me.IrrCUpDown)
        Me.ImgIrrig.Location = New System.Drawing.Point(326, 6)
        Me.ImgIrrig.Size = New System.Drawing.Size(100, 60)
        Me.Panel4.Controls.Add(Me.ImgIrrig)
        Me.Panel4.Location = New System.Drawing.Point(6, 34)
        Me.Panel4.Size = New System.Drawing.Size(492, 76)
        Me.IrrigTab.Controls.Add(Me.Panel4)
        Me.DataGridViewTextBoxColumn5.HeaderText = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn6.HeaderText = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn7.HeaderText = "DataGridViewTextBoxColumn7"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        Me.IrrGeomGrid.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn7})
        Me.IrrGeomGrid.Location = New System.Drawing.Point(6, 116)
        Me.IrrGeomGrid.Size = New System.Drawing.Size(330, 150)
        Me.IrrigTab.Controls.Add(Me.IrrGeomGrid)
        Me.Button3.Location = New System.Drawing.Point(6, 272)
        Me.Button3.Size = New System.Drawing.Size(154, 22)
        Me.IrrigTab.Controls.Add(Me.Button3)
        Me.Label68.Location = New System.Drawing.Point(6, 6)
        Me.Label68.Size = New System.Drawing.Size(154, 22)
        Me.BarreIrrTab.Controls.Add(Me.Label68)
        Me.IrrCurrCampUpDown.Location = New System.Drawing.Point(166, 6)
        Me.IrrCurrCampUpDown.Size = New System.Drawing.Size(154, 22)
        Me.BarreIrrTab.Controls.Add(Me.IrrCurrCampUpDown)
        Me.Label65.Location = New System.Drawing.Point(326, 6)
        Me.Label65.Size = New System.Drawing.Size(154, 22)
        Me.BarreIrrTab.Controls.Add(Me.Label65)
        Me.Nirr1UpDown.Location = New System.Drawing.Point(6, 34)
        Me.Nirr1UpDown.Size = New System.Drawing.Size(154, 22)
        Me.BarreIrrTab.Controls.Add(Me.Nirr1UpDown)
        Me.Dirr1Combo.Location = New System.Drawing.Point(166, 34)
        Me.Dirr1Combo.Size = New System.Drawing.Size(154, 22)
        Me.BarreIrrTab.Controls.Add(Me.Dirr1Combo)
        Me.Label66.Location = New System.Drawing.Point(326, 34)
        Me.Label66.Size = New System.Drawing.Size(154, 22)
        Me.BarreIrrTab.Controls.Add(Me.Label66)
        Me.Label61.Location = New System.Drawing.Point(6, 62)
        Me.Label61.Size = New System.Drawing.Size(154, 22)
        Me.BarreIrrTab.Controls.Add(Me.Label61)
        Me.Nirr2UpDown.Location = New System.Drawing.Point(166, 62)
        Me.Nirr2UpDown.Size = New System.Drawing.Size(154, 22)
        Me.BarreIrrTab.Controls.Add(Me.Nirr2UpDown)
        Me.Dirr2Combo.Location = New System.Drawing.Point(326, 62)
        Me.Dirr2Combo.Size = New System.Drawing.Size(154, 22)
        Me.BarreIrrTab.Controls.Add(Me.Dirr2Combo)
        Me.Label62.Location = New System.Drawing.Point(6, 90)
        Me.Label62.Size = New System.Drawing.Size(154, 22)
        Me.BarreIrrTab.Controls.Add(Me.Label62)
        Me.Label63.Location = New System.Drawing.Point(166, 90)
        Me.Label63.Size = New System.Drawing.Size(154, 22)
        Me.BarreIrrTab.Controls.Add(Me.Label63)
        Me.IrrArea.Location = New System.Drawing.Point(326, 90)
        Me.IrrArea.Size = New System.Drawing.Size(154, 22)
        Me.BarreIrrTab.Controls.Add(Me.IrrArea)
        Me.Label64.Location = New System.Drawing.Point(6, 118)
        Me.Label64.Size = New System.Drawing.Size(154, 22)
        Me.BarreIrrTab.Controls.Add(Me.Label64)
        Me.IrrArmGrid.Location = New System.Drawing.Point(6, 146)
        Me.IrrArmGrid.Size = New System.Drawing.Size(330, 150)
        Me.BarreIrrTab.Controls.Add(Me.IrrArmGrid)
        Me.ApplyIrrRebButton.Location = New System.Drawing.Point(6, 302)
        Me.ApplyIrrRebButton.Size = New System.Drawing.Size(154, 22)
        Me.BarreIrrTab.Controls.Add(Me.ApplyIrrRebButton)
        Me.Label97.Location = New System.Drawing.Point(6, 6)
        Me.Label97.Size = New System.Drawing.Size(154, 22)
        Me.StaffeIrrTab.Controls.Add(Me.Label97)
        Me.StDiamIrrCombo.Location = New System.Drawing.Point(166, 6)
        Me.StDiamIrrCombo.Size = New System.Drawing.Size(154, 22)
        Me.StaffeIrrTab.Controls.Add(Me.StDiamIrrCombo)
        Me.Label98.Location = New System.Drawing.Point(326, 6)
        Me.Label98.Size = New System.Drawing.Size(154, 22)
        Me.StaffeIrrTab.Controls.Add(Me.Label98)
        Me.StBracciaIrrUpDown.Location = New System.Drawing.Point(6, 34)
        Me.StBracciaIrrUpDown.Size = New System.Drawing.Size(154, 22)
        Me.StaffeIrrTab.Controls.Add(Me.StBracciaIrrUpDown)
        Me.Label99.Location = New System.Drawing.Point(166, 34)
        Me.Label99.Size = New System.Drawing.Size(154, 22)
        Me.StaffeIrrTab.Controls.Add(Me.Label99)
        Me.StPassoIrr.Location = New System.Drawing.Point(326, 34)
        Me.StPassoIrr.Size = New System.Drawing.Size(154, 22)
        Me.StaffeIrrTab.Controls.Add(Me.StPassoIrr)
        Me.Label100.Location = New System.Drawing.Point(6, 62)
        Me.Label100.Size = New System.Drawing.Size(154, 22)
        Me.StaffeIrrTab.Controls.Add(Me.Label100)
        Me.Label101.Location = New System.Drawing.Point(166, 62)
        Me.Label101.Size = New System.Drawing.Size(154, 22)
        Me.StaffeIrrTab.Controls.Add(Me.Label101)
        Me.SalvaStaffeButton.Location = New System.Drawing.Point(326, 62)
        Me.SalvaStaffeButton.Size = New System.Drawing.Size(154, 22)
        Me.StaffeIrrTab.Controls.Add(Me.SalvaStaffeButton)
        Me.TabControl1.Controls.Add(Me.BarreIrrTab)
        Me.TabControl1.Controls.Add(Me.StaffeIrrTab)
        Me.TabControl1.Location = New System.Drawing.Point(6, 300)
        Me.TabControl1.Size = New System.Drawing.Size(502, 364)
        Me.IrrigTab.Controls.Add(Me.TabControl1)
        Me.Label102.Location = New System.Drawing.Point(6, 6)
        Me.Label102.Size = New System.Drawing.Size(154, 22)
        Me.InSpessoreLtauPanel.Controls.Add(Me.Label102)
        Me.BIrrInSpess.Location = New System.Drawing.Point(166, 6)
        Me.BIrrInSpess.Size = New System.Drawing.Size(154, 22)
        Me.InSpessoreLtauPanel.Controls.Add(Me.BIrrInSpess)
        Me.InSpessoreLtauPanel.Location = New System.Drawing.Point(6, 670)
        Me.InSpessoreLtauPanel.Size = New System.Drawing.Size(332, 38)
        Me.IrrigTab.Controls.Add(Me.InSpessoreLtauPanel)
        Me.ApplicaIrrigCheck.Location = New System.Drawing.Point(6, 714)
        Me.ApplicaIrrigCheck.Size = New System.Drawing.Size(154, 22)
        Me.IrrigTab.Controls.Add(Me.ApplicaIrrigCheck)
        Me.IrrManualPicture.Location = New System.Drawing.Point(166, 714)
        Me.IrrManualPicture.Size = New System.Drawing.Size(100, 60)
        Me.IrrigTab.Controls.Add(Me.IrrManualPicture)
        Me.Label67.Location = New System.Drawing.Point(326, 714)
        Me.Label67.Size = New System.Drawing.Size(154, 22)
        Me.IrrigTab.Controls.Add(Me.Label67)
        Me.IrrCheckingButton.Location = New System.Drawing.Point(6, 780)
        Me.IrrCheckingButton.Size = New System.Drawing.Size(154, 22)
        Me.IrrigTab.Controls.Add(Me.IrrCheckingButton)
        Me.Label27.Location = New System.Drawing.Point(10, 20)
        Me.Label27.Size = New System.Drawing.Size(154, 22)
        Me.GroupBox3.Controls.Add(Me.Label27)
        Me.Vsd.Location = New System.Drawing.Point(170, 20)
        Me.Vsd.Size = New System.Drawing.Size(154, 22)
        Me.GroupBox3.Controls.Add(Me.Vsd)
        Me.Label34.Location = New System.Drawing.Point(330, 20)
        Me.Label34.Size = New System.Drawing.Size(154, 22)
        Me.GroupBox3.Controls.Add(Me.Label34)
        Me.Label31.Location = New System.Drawing.Point(10, 48)
        Me.Label31.Size = New System.Drawing.Size(154, 22)
        Me.GroupBox3.Controls.Add(Me.Label31)
        Me.Msdn.Location = New System.Drawing.Point(170, 48)
        Me.Msdn.Size = New System.Drawing.Size(154, 22)
        Me.GroupBox3.Controls.Add(Me.Msdn)
        Me.Label33.Location = New System.Drawing.Point(330, 48)
        Me.Label33.Size = New System.Drawing.Size(154, 22)
        Me.GroupBox3.Controls.Add(Me.Label33)
        Me.Label30.Location = New System.Drawing.Point(10, 76)
        Me.Label30.Size = New System.Drawing.Size(154, 22)
        Me.GroupBox3.Controls.Add(Me.Label30)
        Me.Msdp.Location = New System.Drawing.Point(170, 76)
        Me.Msdp.Size = New System.Drawing.Size(154, 22)
        Me.GroupBox3.Controls.Add(Me.Msdp)
        Me.Label28.Location = New System.Drawing.Point(330, 76)
        Me.Label28.Size = New System.Drawing.Size(154, 22)
        Me.GroupBox3.Controls.Add(Me.Label28)
        Me.GroupBox3.Location = New System.Drawing.Point(6, 6)
        Me.GroupBox3.Size = New System.Drawing.Size(496, 108)
        Me.RisTab.Controls.Add(Me.GroupBox3)
        Me.Label37.Location = New System.Drawing.Point(6, 120)
        Me.Label37.Size = New System.Drawing.Size(154, 22)
        Me.RisTab.Controls.Add(Me.Label37)
        Me.Vrd.Location = New System.Drawing.Point(166, 120)
        Me.Vrd.Size = New System.Drawing.Size(154, 22)
        Me.RisTab.Controls.Add(Me.Vrd)
        Me.Label39.Location = New System.Drawing.Point(326, 120)
        Me.Label39.Size = New System.Drawing.Size(154, 22)
        Me.RisTab.Controls.Add(Me.Label39)
        Me.ChV.Location = New System.Drawing.Point(6, 148)
        Me.ChV.Size = New System.Drawing.Size(154, 22)
        Me.RisTab.Controls.Add(Me.ChV)
        Me.Vwarn.Location = New System.Drawing.Point(166, 148)
        Me.Vwarn.Size = New System.Drawing.Size(100, 60)
        Me.RisTab.Controls.Add(Me.Vwarn)
        Me.Label20.Location = New System.Drawing.Point(326, 148)
        Me.Label20.Size = New System.Drawing.Size(154, 22)
        Me.RisTab.Controls.Add(Me.Label20)
        Me.Mrdn.Location = New System.Drawing.Point(6, 214)
        Me.Mrdn.Size = New System.Drawing.Size(154, 22)
        Me.RisTab.Controls.Add(Me.Mrdn)
        Me.Label36.Location = New System.Drawing.Point(166, 214)
        Me.Label36.Size = New System.Drawing.Size(154, 22)
        Me.RisTab.Controls.Add(Me.Label36)
        Me.ChMn.Location = New System.Drawing.Point(326, 214)
        Me.ChMn.Size = New System.Drawing.Size(154, 22)
        Me.RisTab.Controls.Add(Me.ChMn)
        Me.MnWarn.Location = New System.Drawing.Point(6, 242)
        Me.MnWarn.Size = New System.Drawing.Size(100, 60)
        Me.RisTab.Controls.Add(Me.MnWarn)
        Me.Label15.Location = New System.Drawing.Point(166, 242)
        Me.Label15.Size = New System.Drawing.Size(154, 22)
        Me.RisTab.Controls.Add(Me.Label15)
        Me.Mrdp.Location = New System.Drawing.Point(326, 242)
        Me.Mrdp.Size = New System.Drawing.Size(154, 22)
        Me.RisTab.Controls.Add(Me.Mrdp)
        Me.Label19.Location = New System.Drawing.Point(6, 308)
        Me.Label19.Size = New System.Drawing.Size(154, 22)
        Me.RisTab.Controls.Add(Me.Label19)
        Me.ChMp.Location = New System.Drawing.Point(166, 308)
        Me.ChMp.Size = New System.Drawing.Size(154, 22)
        Me.RisTab.Controls.Add(Me.ChMp)
        Me.MpWarn.Location = New System.Drawing.Point(326, 308)
        Me.MpWarn.Size = New System.Drawing.Size(100, 60)
        Me.RisTab.Controls.Add(Me.MpWarn)
        Me.Label45.Location = New System.Drawing.Point(6, 6)
        Me.Label45.Size = New System.Drawing.Size(154, 22)
        Me.ScorrPanel.Controls.Add(Me.Label45)
        Me.Tausd.Location = New System.Drawing.Point(166, 6)
        Me.Tausd.Size = New System.Drawing.Size(154, 22)
        Me.ScorrPanel.Controls.Add(Me.Tausd)
        Me.Label43.Location = New System.Drawing.Point(326, 6)
        Me.Label43.Size = New System.Drawing.Size(154, 22)
        Me.ScorrPanel.Controls.Add(Me.Label43)
        Me.Label42.Location = New System.Drawing.Point(6, 34)
        Me.Label42.Size = New System.Drawing.Size(154, 22)
        Me.ScorrPanel.Controls.Add(Me.Label42)
        Me.Taurd.Location = New System.Drawing.Point(166, 34)
        Me.Taurd.Size = New System.Drawing.Size(154, 22)
        Me.ScorrPanel.Controls.Add(Me.Taurd)
        Me.Label40.Location = New System.Drawing.Point(326, 34)
        Me.Label40.Size = New System.Drawing.Size(154, 22)
        Me.ScorrPanel.Controls.Add(Me.Label40)
        Me.ChTau.Location = New System.Drawing.Point(6, 62)
        Me.ChTau.Size = New System.Drawing.Size(154, 22)
        Me.ScorrPanel.Controls.Add(Me.ChTau)
        Me.ScorrPanel.Location = New System.Drawing.Point(6, 374)
        Me.ScorrPanel.Size = New System.Drawing.Size(492, 94)
        Me.RisTab.Controls.Add(Me.ScorrPanel)
        Me.CalcolaButton.Location = New System.Drawing.Point(6, 6)
        Me.CalcolaButton.Size = New System.Drawing.Size(154, 22)
        Me.PanelButts.Controls.Add(Me.CalcolaButton)
        Me.VerificaButton.Location = New System.Drawing.Point(166, 6)
        Me.VerificaButton.Size = New System.Drawing.Size(154, 22)
        Me.PanelButts.Controls.Add(Me.VerificaButton)
        Me.DiagrButton.Location = New System.Drawing.Point(326, 6)
        Me.DiagrButton.Size = New System.Drawing.Size(154, 22)
        Me.PanelButts.Controls.Add(Me.DiagrButton)
        Me.PanelButts.Location = New System.Drawing.Point(6, 474)
        Me.PanelButts.Size = New System.Drawing.Size(492, 38)
        Me.RisTab.Controls.Add(Me.PanelButts)
        Me.Label87.Location = New System.Drawing.Point(10, 20)
        Me.Label87.Size = New System.Drawing.Size(154, 22)
        Me.GroupBox8.Controls.Add(Me.Label87)
        Me.IrrVsd.Location = New System.Drawing.Point(170, 20)
        Me.IrrVsd.Size = New System.Drawing.Size(154, 22)
        Me.GroupBox8.Controls.Add(Me.IrrVsd)
        Me.Label89.Location = New System.Drawing.Point(330, 20)
        Me.Label89.Size = New System.Drawing.Size(154, 22)
        Me.GroupBox8.Controls.Add(Me.Label89)
        Me.Label90.Location = New System.Drawing.Point(10, 48)
        Me.Label90.Size = New System.Drawing.Size(154, 22)
        Me.GroupBox8.Controls.Add(Me.Label90)
        Me.IrrMsdn.Location = New System.Drawing.Point(170, 48)
        Me.IrrMsdn.Size = New System.Drawing.Size(154, 22)
        Me.GroupBox8.Controls.Add(Me.IrrMsdn)
        Me.Label92.Location = New System.Drawing.Point(330, 48)
        Me.Label92.Size = New System.Drawing.Size(154, 22)
        Me.GroupBox8.Controls.Add(Me.Label92)
        Me.Label93.Location = New System.Drawing.Point(10, 76)
        Me.Label93.Size = New System.Drawing.Size(154, 22)
        Me.GroupBox8.Controls.Add(Me.Label93)
        Me.IrrMsdp.Location = New System.Drawing.Point(170, 76)
        Me.IrrMsdp.Size = New System.Drawing.Size(154, 22)
        Me.GroupBox8.Controls.Add(Me.IrrMsdp)
        Me.Label95.Location = New System.Drawing.Point(330, 76)
        Me.Label95.Size = New System.Drawing.Size(154, 22)
        Me.GroupBox8.Controls.Add(Me.Label95)
        Me.GroupBox8.Location = New System.Drawing.Point(6, 6)
        Me.GroupBox8.Size = New System.Drawing.Size(496, 108)
        Me.IrrigRisTab.Controls.Add(Me.GroupBox8)
        Me.Label78.Location = New System.Drawing.Point(10, 20)
        Me.Label78.Size = New System.Drawing.Size(154, 22)
        Me.GroupBox9.Controls.Add(Me.Label78)
        Me.IrrVrd.Location = New System.Drawing.Point(170, 20)
        Me.IrrVrd.Size = New System.Drawing.Size(154, 22)
        Me.GroupBox9.Controls.Add(Me.IrrVrd)
        Me.Label80.Location = New System.Drawing.Point(330, 20)
        Me.Label80.Size = New System.Drawing.Size(154, 22)
        Me.GroupBox9.Controls.Add(Me.Label80)
        Me.Label81.Location = New System.Drawing.Point(10, 48)
        Me.Label81.Size = New System.Drawing.Size(154, 22)
        Me.GroupBox9.Controls.Add(Me.Label81)
        Me.IrrMrdn.Location = New System.Drawing.Point(170, 48)
        Me.IrrMrdn.Size = New System.Drawing.Size(154, 22)
        Me.GroupBox9.Controls.Add(Me.IrrMrdn)
        Me.Label83.Location = New System.Drawing.Point(330, 48)
        Me.Label83.Size = New System.Drawing.Size(154, 22)
        Me.GroupBox9.Controls.Add(Me.Label83)
        Me.Label84.Location = New System.Drawing.Point(10, 76)
        Me.Label84.Size = New System.Drawing.Size(154, 22)
        Me.GroupBox9.Controls.Add(Me.Label84)
        Me.IrrMrdp.Location = New System.Drawing.Point(170, 76)
        Me.IrrMrdp.Size = New System.Drawing.Size(154, 22)
        Me.GroupBox9.Controls.Add(Me.IrrMrdp)
        Me.Label86.Location = New System.Drawing.Point(330, 76)
        Me.Label86.Size = New System.Drawing.Size(154, 22)
        Me.GroupBox9.Controls.Add(Me.Label86)
        Me.GroupBox9.Location = New System.Drawing.Point(6, 120)
        Me.GroupBox9.Size = New System.Drawing.Size(496, 108)
        Me.IrrigRisTab.Controls.Add(Me.GroupBox9)
        Me.IrrRv.Location = New System.Drawing.Point(6, 234)
        Me.IrrRv.Size = New System.Drawing.Size(154, 22)
        Me.IrrigRisTab.Controls.Add(Me.IrrRv)
        Me.IrrRmn.Location = New System.Drawing.Point(166, 234)
        Me.IrrRmn.Size = New System.Drawing.Size(154, 22)
        Me.IrrigRisTab.Controls.Add(Me.IrrRmn)
        Me.IrrRmp.Location = New System.Drawing.Point(326, 234)
        Me.IrrRmp.Size = New System.Drawing.Size(154, 22)
        Me.IrrigRisTab.Controls.Add(Me.IrrRmp)
        Me.IrrRtau.Location = New System.Drawing.Point(6, 262)
        Me.IrrRtau.Size = New System.Drawing.Size(154, 22)
        Me.IrrigRisTab.Controls.Add(Me.IrrRtau)
        Me.Label72.Location = New System.Drawing.Point(166, 262)
        Me.Label72.Size = New System.Drawing.Size(154, 22)
        Me.IrrigRisTab.Controls.Add(Me.Label72)
        Me.IrrTaurd.Location = New System.Drawing.Point(326, 262)
        Me.IrrTaurd.Size = New System.Drawing.Size(154, 22)
        Me.IrrigRisTab.Controls.Add(Me.IrrTaurd)
        Me.Label74.Location = New System.Drawing.Point(6, 290)
        Me.Label74.Size = New System.Drawing.Size(154, 22)
        Me.IrrigRisTab.Controls.Add(Me.Label74)
        Me.Label75.Location = New System.Drawing.Point(166, 290)
        Me.Label75.Size = New System.Drawing.Size(154, 22)
        Me.IrrigRisTab.Controls.Add(Me.Label75)
        Me.IrrTausd.Location = New System.Drawing.Point(326, 290)
        Me.IrrTausd.Size = New System.Drawing.Size(154, 22)
        Me.IrrigRisTab.Controls.Add(Me.IrrTausd)
        Me.Label77.Location = New System.Drawing.Point(6, 318)
        Me.Label77.Size = New System.Drawing.Size(154, 22)
        Me.IrrigRisTab.Controls.Add(Me.Label77)
        Me.Label69.Location = New System.Drawing.Point(166, 318)
        Me.Label69.Size = New System.Drawing.Size(154, 22)
        Me.IrrigRisTab.Controls.Add(Me.Label69)
        Me.QIrr.Location = New System.Drawing.Point(326, 318)
        Me.QIrr.Size = New System.Drawing.Size(154, 22)
        Me.IrrigRisTab.Controls.Add(Me.QIrr)
        Me.Label70.Location = New System.Drawing.Point(6, 346)
        Me.Label70.Size = New System.Drawing.Size(154, 22)
        Me.IrrigRisTab.Controls.Add(Me.Label70)
        Me.Staff.Location = New System.Drawing.Point(166, 346)
        Me.Staff.Size = New System.Drawing.Size(154, 22)
        Me.IrrigRisTab.Controls.Add(Me.Staff)
        Me.ApplyAllegCheck.Location = New System.Drawing.Point(326, 346)
        Me.ApplyAllegCheck.Size = New System.Drawing.Size(154, 22)
        Me.IrrigRisTab.Controls.Add(Me.ApplyAllegCheck)
        Me.CalcolaIrrigButton.Location = New System.Drawing.Point(6, 374)
        Me.CalcolaIrrigButton.Size = New System.Drawing.Size(154, 22)
        Me.IrrigRisTab.Controls.Add(Me.CalcolaIrrigButton)
        Me.MVplotIrrButton.Location = New System.Drawing.Point(166, 374)
        Me.MVplotIrrButton.Size = New System.Drawing.Size(154, 22)
        Me.IrrigRisTab.Controls.Add(Me.MVplotIrrButton)
        Me.LatTabs.Controls.Add(Me.MatTab)
        Me.LatTabs.Controls.Add(Me.GeomTab)
        Me.LatTabs.Controls.Add(Me.ArmTab)
        Me.LatTabs.Controls.Add(Me.LoadTab)
        Me.LatTabs.Controls.Add(Me.IrrigTab)
        Me.LatTabs.Controls.Add(Me.RisTab)
        Me.LatTabs.Controls.Add(Me.IrrigRisTab)
        Me.ClientSize = New System.Drawing.Size(1100, 720)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.LatTabs)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.CommandBar)
        Me.Name = "StructureDesignForm"
        Me.Text = "StructureDesignForm"
    End Sub
End Class
