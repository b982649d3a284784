Partial Class frmSplice
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.tabDesignProperties = New System.Windows.Forms.TabControl()
        Me.tabMainMembers = New System.Windows.Forms.TabPage()
        Me.gbRightSectionDetails = New System.Windows.Forms.GroupBox()
        Me.cbCopyLeftMaterial = New System.Windows.Forms.CheckBox()
        Me.cbCopyLeftMember = New System.Windows.Forms.CheckBox()
        Me.gbRightMatProps = New System.Windows.Forms.GroupBox()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.txtRSFu = New System.Windows.Forms.TextBox()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.Label83 = New System.Windows.Forms.Label()
        Me.txtRSFy = New System.Windows.Forms.TextBox()
        Me.Label84 = New System.Windows.Forms.Label()
        Me.cmbRSMatDatabase = New System.Windows.Forms.ComboBox()
        Me.cmbRSMatGrade = New System.Windows.Forms.ComboBox()
        Me.Label85 = New System.Windows.Forms.Label()
        Me.Label86 = New System.Windows.Forms.Label()
        Me.gbRightSecProps = New System.Windows.Forms.GroupBox()
        Me.Label186 = New System.Windows.Forms.Label()
        Me.Label196 = New System.Windows.Forms.Label()
        Me.Label197 = New System.Windows.Forms.Label()
        Me.txtRSk = New System.Windows.Forms.TextBox()
        Me.Label87 = New System.Windows.Forms.Label()
        Me.txtRSMinorModulus = New System.Windows.Forms.TextBox()
        Me.Label91 = New System.Windows.Forms.Label()
        Me.txtRSMajorModulus = New System.Windows.Forms.TextBox()
        Me.Label92 = New System.Windows.Forms.Label()
        Me.txtRSMinorInertia = New System.Windows.Forms.TextBox()
        Me.Label93 = New System.Windows.Forms.Label()
        Me.Label94 = New System.Windows.Forms.Label()
        Me.Label95 = New System.Windows.Forms.Label()
        Me.Label96 = New System.Windows.Forms.Label()
        Me.Label97 = New System.Windows.Forms.Label()
        Me.Label98 = New System.Windows.Forms.Label()
        Me.Label99 = New System.Windows.Forms.Label()
        Me.Label100 = New System.Windows.Forms.Label()
        Me.Label103 = New System.Windows.Forms.Label()
        Me.Label105 = New System.Windows.Forms.Label()
        Me.Label106 = New System.Windows.Forms.Label()
        Me.txtRSMajorInertia = New System.Windows.Forms.TextBox()
        Me.Label107 = New System.Windows.Forms.Label()
        Me.Label108 = New System.Windows.Forms.Label()
        Me.Label109 = New System.Windows.Forms.Label()
        Me.Label110 = New System.Windows.Forms.Label()
        Me.Label111 = New System.Windows.Forms.Label()
        Me.Label112 = New System.Windows.Forms.Label()
        Me.txtRSRootRadius = New System.Windows.Forms.TextBox()
        Me.Label113 = New System.Windows.Forms.Label()
        Me.Label114 = New System.Windows.Forms.Label()
        Me.Label115 = New System.Windows.Forms.Label()
        Me.Label116 = New System.Windows.Forms.Label()
        Me.txtRSOverallDepth = New System.Windows.Forms.TextBox()
        Me.Label117 = New System.Windows.Forms.Label()
        Me.Label118 = New System.Windows.Forms.Label()
        Me.txtRSWebThickness = New System.Windows.Forms.TextBox()
        Me.Label119 = New System.Windows.Forms.Label()
        Me.txtRSFlangeWidth = New System.Windows.Forms.TextBox()
        Me.txtRSFlangeThickness = New System.Windows.Forms.TextBox()
        Me.cmbRSSecDatabase = New System.Windows.Forms.ComboBox()
        Me.cmbRSSecType = New System.Windows.Forms.ComboBox()
        Me.Label120 = New System.Windows.Forms.Label()
        Me.cmbRSSecProfiles = New System.Windows.Forms.ComboBox()
        Me.Label121 = New System.Windows.Forms.Label()
        Me.Label122 = New System.Windows.Forms.Label()
        Me.gbLeftSectionDetails = New System.Windows.Forms.GroupBox()
        Me.gbLeftMatProps = New System.Windows.Forms.GroupBox()
        Me.Label88 = New System.Windows.Forms.Label()
        Me.Label89 = New System.Windows.Forms.Label()
        Me.Label90 = New System.Windows.Forms.Label()
        Me.txtLSFu = New System.Windows.Forms.TextBox()
        Me.Label101 = New System.Windows.Forms.Label()
        Me.Label102 = New System.Windows.Forms.Label()
        Me.txtLSFy = New System.Windows.Forms.TextBox()
        Me.Label104 = New System.Windows.Forms.Label()
        Me.cmbLSMatDatabase = New System.Windows.Forms.ComboBox()
        Me.cmbLSMatGrade = New System.Windows.Forms.ComboBox()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.gbLeftSecProps = New System.Windows.Forms.GroupBox()
        Me.Label184 = New System.Windows.Forms.Label()
        Me.Label185 = New System.Windows.Forms.Label()
        Me.lblk = New System.Windows.Forms.Label()
        Me.txtLSk = New System.Windows.Forms.TextBox()
        Me.Label80 = New System.Windows.Forms.Label()
        Me.txtLSMinorModulus = New System.Windows.Forms.TextBox()
        Me.Label81 = New System.Windows.Forms.Label()
        Me.txtLSMajorModulus = New System.Windows.Forms.TextBox()
        Me.Label82 = New System.Windows.Forms.Label()
        Me.txtLSMinorInertia = New System.Windows.Forms.TextBox()
        Me.Label77 = New System.Windows.Forms.Label()
        Me.Label78 = New System.Windows.Forms.Label()
        Me.Label79 = New System.Windows.Forms.Label()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.Label74 = New System.Windows.Forms.Label()
        Me.Label75 = New System.Windows.Forms.Label()
        Me.txtLSMajorInertia = New System.Windows.Forms.TextBox()
        Me.Label76 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.Label73 = New System.Windows.Forms.Label()
        Me.Label69 = New System.Windows.Forms.Label()
        Me.Label71 = New System.Windows.Forms.Label()
        Me.txtLSRootRadius = New System.Windows.Forms.TextBox()
        Me.Label72 = New System.Windows.Forms.Label()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.txtLSOverallDepth = New System.Windows.Forms.TextBox()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.txtLSWebThickness = New System.Windows.Forms.TextBox()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.txtLSFlangeWidth = New System.Windows.Forms.TextBox()
        Me.txtLSFlangeThickness = New System.Windows.Forms.TextBox()
        Me.cmbLSSecDatabase = New System.Windows.Forms.ComboBox()
        Me.cmbLSSecType = New System.Windows.Forms.ComboBox()
        Me.Label70 = New System.Windows.Forms.Label()
        Me.cmbLSSecProfiles = New System.Windows.Forms.ComboBox()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.tabPlates = New System.Windows.Forms.TabPage()
        Me.gbWebPlates = New System.Windows.Forms.GroupBox()
        Me.cbConsiderWPBothSides = New System.Windows.Forms.CheckBox()
        Me.gbWPRightSection = New System.Windows.Forms.GroupBox()
        Me.Label158 = New System.Windows.Forms.Label()
        Me.Label159 = New System.Windows.Forms.Label()
        Me.Label160 = New System.Windows.Forms.Label()
        Me.Label178 = New System.Windows.Forms.Label()
        Me.Label179 = New System.Windows.Forms.Label()
        Me.Label180 = New System.Windows.Forms.Label()
        Me.txtWPRSLength = New System.Windows.Forms.TextBox()
        Me.Label181 = New System.Windows.Forms.Label()
        Me.Label182 = New System.Windows.Forms.Label()
        Me.Label183 = New System.Windows.Forms.Label()
        Me.txtWPRSHeight = New System.Windows.Forms.TextBox()
        Me.txtWPRSThickness = New System.Windows.Forms.TextBox()
        Me.cbWPCopyLS = New System.Windows.Forms.CheckBox()
        Me.cbConsiderWebPlates = New System.Windows.Forms.CheckBox()
        Me.gbWPMatProps = New System.Windows.Forms.GroupBox()
        Me.Label123 = New System.Windows.Forms.Label()
        Me.Label124 = New System.Windows.Forms.Label()
        Me.Label125 = New System.Windows.Forms.Label()
        Me.txtWPFu = New System.Windows.Forms.TextBox()
        Me.Label126 = New System.Windows.Forms.Label()
        Me.Label127 = New System.Windows.Forms.Label()
        Me.txtWPFy = New System.Windows.Forms.TextBox()
        Me.Label128 = New System.Windows.Forms.Label()
        Me.cmbWPMatDB = New System.Windows.Forms.ComboBox()
        Me.cmbWPMatGrade = New System.Windows.Forms.ComboBox()
        Me.Label129 = New System.Windows.Forms.Label()
        Me.Label130 = New System.Windows.Forms.Label()
        Me.gbWPLeftSection = New System.Windows.Forms.GroupBox()
        Me.Label149 = New System.Windows.Forms.Label()
        Me.Label150 = New System.Windows.Forms.Label()
        Me.Label151 = New System.Windows.Forms.Label()
        Me.Label152 = New System.Windows.Forms.Label()
        Me.Label153 = New System.Windows.Forms.Label()
        Me.Label154 = New System.Windows.Forms.Label()
        Me.txtWPLSLength = New System.Windows.Forms.TextBox()
        Me.Label155 = New System.Windows.Forms.Label()
        Me.Label156 = New System.Windows.Forms.Label()
        Me.Label157 = New System.Windows.Forms.Label()
        Me.txtWPLSHeight = New System.Windows.Forms.TextBox()
        Me.txtWPLSThickness = New System.Windows.Forms.TextBox()
        Me.gbFlangePlates = New System.Windows.Forms.GroupBox()
        Me.cbIFPCopyLS = New System.Windows.Forms.CheckBox()
        Me.gbIFPRightSection = New System.Windows.Forms.GroupBox()
        Me.Label131 = New System.Windows.Forms.Label()
        Me.Label132 = New System.Windows.Forms.Label()
        Me.Label133 = New System.Windows.Forms.Label()
        Me.Label134 = New System.Windows.Forms.Label()
        Me.Label135 = New System.Windows.Forms.Label()
        Me.Label136 = New System.Windows.Forms.Label()
        Me.txtIFPRSLength = New System.Windows.Forms.TextBox()
        Me.Label137 = New System.Windows.Forms.Label()
        Me.Label138 = New System.Windows.Forms.Label()
        Me.Label139 = New System.Windows.Forms.Label()
        Me.txtIFPRSWidth = New System.Windows.Forms.TextBox()
        Me.txtIFPRSThickness = New System.Windows.Forms.TextBox()
        Me.gbIFPLeftSection = New System.Windows.Forms.GroupBox()
        Me.Label140 = New System.Windows.Forms.Label()
        Me.Label141 = New System.Windows.Forms.Label()
        Me.Label142 = New System.Windows.Forms.Label()
        Me.Label143 = New System.Windows.Forms.Label()
        Me.Label144 = New System.Windows.Forms.Label()
        Me.Label145 = New System.Windows.Forms.Label()
        Me.txtIFPLSLength = New System.Windows.Forms.TextBox()
        Me.Label146 = New System.Windows.Forms.Label()
        Me.Label147 = New System.Windows.Forms.Label()
        Me.Label148 = New System.Windows.Forms.Label()
        Me.txtIFPLSWidth = New System.Windows.Forms.TextBox()
        Me.txtIFPLSThickness = New System.Windows.Forms.TextBox()
        Me.cbOFPCopyLS = New System.Windows.Forms.CheckBox()
        Me.cbConsiderInnerFlangePlates = New System.Windows.Forms.CheckBox()
        Me.gbOFPRightSection = New System.Windows.Forms.GroupBox()
        Me.Label169 = New System.Windows.Forms.Label()
        Me.Label170 = New System.Windows.Forms.Label()
        Me.Label171 = New System.Windows.Forms.Label()
        Me.Label172 = New System.Windows.Forms.Label()
        Me.Label173 = New System.Windows.Forms.Label()
        Me.Label174 = New System.Windows.Forms.Label()
        Me.txtOFPRSLength = New System.Windows.Forms.TextBox()
        Me.Label175 = New System.Windows.Forms.Label()
        Me.Label176 = New System.Windows.Forms.Label()
        Me.Label177 = New System.Windows.Forms.Label()
        Me.txtOFPRSWidth = New System.Windows.Forms.TextBox()
        Me.txtOFPRSThickness = New System.Windows.Forms.TextBox()
        Me.cbConsiderOuterFlangePlates = New System.Windows.Forms.CheckBox()
        Me.cmbFPMatGrade = New System.Windows.Forms.ComboBox()
        Me.gbFPMatProps = New System.Windows.Forms.GroupBox()
        Me.Label161 = New System.Windows.Forms.Label()
        Me.Label162 = New System.Windows.Forms.Label()
        Me.Label163 = New System.Windows.Forms.Label()
        Me.txtFPFu = New System.Windows.Forms.TextBox()
        Me.Label164 = New System.Windows.Forms.Label()
        Me.Label165 = New System.Windows.Forms.Label()
        Me.txtFPFy = New System.Windows.Forms.TextBox()
        Me.Label166 = New System.Windows.Forms.Label()
        Me.Label167 = New System.Windows.Forms.Label()
        Me.cmbFPMatDB = New System.Windows.Forms.ComboBox()
        Me.gbOFPLeftSection = New System.Windows.Forms.GroupBox()
        Me.Label187 = New System.Windows.Forms.Label()
        Me.Label188 = New System.Windows.Forms.Label()
        Me.Label189 = New System.Windows.Forms.Label()
        Me.Label190 = New System.Windows.Forms.Label()
        Me.Label191 = New System.Windows.Forms.Label()
        Me.Label192 = New System.Windows.Forms.Label()
        Me.Label193 = New System.Windows.Forms.Label()
        Me.Label194 = New System.Windows.Forms.Label()
        Me.Label195 = New System.Windows.Forms.Label()
        Me.txtOFPLSLength = New System.Windows.Forms.TextBox()
        Me.txtOFPLSWidth = New System.Windows.Forms.TextBox()
        Me.txtOFPLSThickness = New System.Windows.Forms.TextBox()
        Me.Label168 = New System.Windows.Forms.Label()
        Me.tabBolts = New System.Windows.Forms.TabPage()
        Me.gbWPBolts = New System.Windows.Forms.GroupBox()
        Me.gbWPLSBolts = New System.Windows.Forms.GroupBox()
        Me.txtWPLSPitch = New System.Windows.Forms.TextBox()
        Me.txtWPLSGaugeOuter = New System.Windows.Forms.TextBox()
        Me.txtWPLSGaugeInner = New System.Windows.Forms.TextBox()
        Me.cmbWPLSBoltDia = New System.Windows.Forms.ComboBox()
        Me.txtWPLSEndDistance = New System.Windows.Forms.TextBox()
        Me.txtWPLSEdgeDistance = New System.Windows.Forms.TextBox()
        Me.nudWPLSNbc = New System.Windows.Forms.NumericUpDown()
        Me.nudWPLSNbr = New System.Windows.Forms.NumericUpDown()
        Me.cmbWPLSBoltDB = New System.Windows.Forms.ComboBox()
        Me.txtWPLSFnt = New System.Windows.Forms.TextBox()
        Me.cmbWPLSShearPlane = New System.Windows.Forms.ComboBox()
        Me.cmbWPLSCounterSunk = New System.Windows.Forms.ComboBox()
        Me.txtWPLSFnv = New System.Windows.Forms.TextBox()
        Me.cmbWPLSBoltGrade = New System.Windows.Forms.ComboBox()
        Me.Label198 = New System.Windows.Forms.Label()
        Me.gbWPRSBolts = New System.Windows.Forms.GroupBox()
        Me.txtWPRSPitch = New System.Windows.Forms.TextBox()
        Me.txtWPRSEdgeDistance = New System.Windows.Forms.TextBox()
        Me.txtWPRSGaugeInner = New System.Windows.Forms.TextBox()
        Me.cmbWPRSBoltDia = New System.Windows.Forms.ComboBox()
        Me.txtWPRSGaugeOuter = New System.Windows.Forms.TextBox()
        Me.cmbWPRSCounterSunk = New System.Windows.Forms.ComboBox()
        Me.txtWPRSEndDistance = New System.Windows.Forms.TextBox()
        Me.cmbWPRSShearPlane = New System.Windows.Forms.ComboBox()
        Me.nudWPRSNbr = New System.Windows.Forms.NumericUpDown()
        Me.nudWPRSNbc = New System.Windows.Forms.NumericUpDown()
        Me.txtWPRSFnt = New System.Windows.Forms.TextBox()
        Me.cmbWPRSBoltDB = New System.Windows.Forms.ComboBox()
        Me.txtWPRSFnv = New System.Windows.Forms.TextBox()
        Me.cmbWPRSBoltGrade = New System.Windows.Forms.ComboBox()
        Me.lblWPBoltFu = New System.Windows.Forms.Label()
        Me.Label204 = New System.Windows.Forms.Label()
        Me.Label205 = New System.Windows.Forms.Label()
        Me.Label220 = New System.Windows.Forms.Label()
        Me.Label223 = New System.Windows.Forms.Label()
        Me.Label224 = New System.Windows.Forms.Label()
        Me.Label225 = New System.Windows.Forms.Label()
        Me.Label226 = New System.Windows.Forms.Label()
        Me.Label227 = New System.Windows.Forms.Label()
        Me.Label228 = New System.Windows.Forms.Label()
        Me.lblWPBoltFy = New System.Windows.Forms.Label()
        Me.Label230 = New System.Windows.Forms.Label()
        Me.Label231 = New System.Windows.Forms.Label()
        Me.Label232 = New System.Windows.Forms.Label()
        Me.Label233 = New System.Windows.Forms.Label()
        Me.Label234 = New System.Windows.Forms.Label()
        Me.Label235 = New System.Windows.Forms.Label()
        Me.Label236 = New System.Windows.Forms.Label()
        Me.Label237 = New System.Windows.Forms.Label()
        Me.Label238 = New System.Windows.Forms.Label()
        Me.Label239 = New System.Windows.Forms.Label()
        Me.Label240 = New System.Windows.Forms.Label()
        Me.Label241 = New System.Windows.Forms.Label()
        Me.Label242 = New System.Windows.Forms.Label()
        Me.cbCopyWPLSBolts = New System.Windows.Forms.CheckBox()
        Me.Label243 = New System.Windows.Forms.Label()
        Me.Label244 = New System.Windows.Forms.Label()
        Me.Label245 = New System.Windows.Forms.Label()
        Me.Label246 = New System.Windows.Forms.Label()
        Me.Label247 = New System.Windows.Forms.Label()
        Me.Label248 = New System.Windows.Forms.Label()
        Me.Label249 = New System.Windows.Forms.Label()
        Me.Label250 = New System.Windows.Forms.Label()
        Me.Label251 = New System.Windows.Forms.Label()
        Me.Label252 = New System.Windows.Forms.Label()
        Me.gbFPBolts = New System.Windows.Forms.GroupBox()
        Me.gbFPLSBolts = New System.Windows.Forms.GroupBox()
        Me.txtFPLSPitch = New System.Windows.Forms.TextBox()
        Me.txtFPLSGaugeOuter = New System.Windows.Forms.TextBox()
        Me.txtFPLSGaugeInner = New System.Windows.Forms.TextBox()
        Me.cmbFPLSBoltDia = New System.Windows.Forms.ComboBox()
        Me.txtFPLSEndDistance = New System.Windows.Forms.TextBox()
        Me.txtFPLSEdgeDistance = New System.Windows.Forms.TextBox()
        Me.nudFPLSNbc = New System.Windows.Forms.NumericUpDown()
        Me.nudFPLSNbr = New System.Windows.Forms.NumericUpDown()
        Me.cmbFPLSBoltDB = New System.Windows.Forms.ComboBox()
        Me.txtFPLSFnt = New System.Windows.Forms.TextBox()
        Me.cmbFPLSShearPlane = New System.Windows.Forms.ComboBox()
        Me.cmbFPLSCounterSunk = New System.Windows.Forms.ComboBox()
        Me.txtFPLSFnv = New System.Windows.Forms.TextBox()
        Me.cmbFPLSBoltGrade = New System.Windows.Forms.ComboBox()
        Me.Label211 = New System.Windows.Forms.Label()
        Me.gbFPRSBolts = New System.Windows.Forms.GroupBox()
        Me.txtFPRSPitch = New System.Windows.Forms.TextBox()
        Me.txtFPRSEdgeDistance = New System.Windows.Forms.TextBox()
        Me.txtFPRSGaugeInner = New System.Windows.Forms.TextBox()
        Me.cmbFPRSBoltDia = New System.Windows.Forms.ComboBox()
        Me.txtFPRSGaugeOuter = New System.Windows.Forms.TextBox()
        Me.cmbFPRSCounterSunk = New System.Windows.Forms.ComboBox()
        Me.txtFPRSEndDistance = New System.Windows.Forms.TextBox()
        Me.cmbFPRSShearPlane = New System.Windows.Forms.ComboBox()
        Me.nudFPRSNbr = New System.Windows.Forms.NumericUpDown()
        Me.nudFPRSNbc = New System.Windows.Forms.NumericUpDown()
        Me.txtFPRSFnt = New System.Windows.Forms.TextBox()
        Me.cmbFPRSBoltDB = New System.Windows.Forms.ComboBox()
        Me.txtFPRSFnv = New System.Windows.Forms.TextBox()
        Me.cmbFPRSBoltGrade = New System.Windows.Forms.ComboBox()
        Me.lblFPBoltFu = New System.Windows.Forms.Label()
        Me.Label222 = New System.Windows.Forms.Label()
        Me.Label221 = New System.Windows.Forms.Label()
        Me.lblGaugeOuterRowsUnit = New System.Windows.Forms.Label()
        Me.Label213 = New System.Windows.Forms.Label()
        Me.Label210 = New System.Windows.Forms.Label()
        Me.Label214 = New System.Windows.Forms.Label()
        Me.Label219 = New System.Windows.Forms.Label()
        Me.Label212 = New System.Windows.Forms.Label()
        Me.Label218 = New System.Windows.Forms.Label()
        Me.lblFPBoltFy = New System.Windows.Forms.Label()
        Me.Label216 = New System.Windows.Forms.Label()
        Me.Label215 = New System.Windows.Forms.Label()
        Me.Label217 = New System.Windows.Forms.Label()
        Me.Label209 = New System.Windows.Forms.Label()
        Me.Label206 = New System.Windows.Forms.Label()
        Me.lblGaugeOuterRowsCol = New System.Windows.Forms.Label()
        Me.Label202 = New System.Windows.Forms.Label()
        Me.Label200 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.cbCopyFPLSBolts = New System.Windows.Forms.CheckBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label208 = New System.Windows.Forms.Label()
        Me.Label207 = New System.Windows.Forms.Label()
        Me.lblGaugeOuterRows = New System.Windows.Forms.Label()
        Me.Label203 = New System.Windows.Forms.Label()
        Me.Label201 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.tabWelds = New System.Windows.Forms.TabPage()
        Me.gbWPWelds = New System.Windows.Forms.GroupBox()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.Label253 = New System.Windows.Forms.Label()
        Me.Label254 = New System.Windows.Forms.Label()
        Me.Label255 = New System.Windows.Forms.Label()
        Me.Label256 = New System.Windows.Forms.Label()
        Me.Label257 = New System.Windows.Forms.Label()
        Me.Label258 = New System.Windows.Forms.Label()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Label259 = New System.Windows.Forms.Label()
        Me.Label260 = New System.Windows.Forms.Label()
        Me.Label261 = New System.Windows.Forms.Label()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.CheckBox2 = New System.Windows.Forms.CheckBox()
        Me.CheckBox3 = New System.Windows.Forms.CheckBox()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.Label262 = New System.Windows.Forms.Label()
        Me.Label263 = New System.Windows.Forms.Label()
        Me.Label264 = New System.Windows.Forms.Label()
        Me.TextBox4 = New System.Windows.Forms.TextBox()
        Me.Label265 = New System.Windows.Forms.Label()
        Me.Label266 = New System.Windows.Forms.Label()
        Me.TextBox5 = New System.Windows.Forms.TextBox()
        Me.Label267 = New System.Windows.Forms.Label()
        Me.ComboBox3 = New System.Windows.Forms.ComboBox()
        Me.ComboBox4 = New System.Windows.Forms.ComboBox()
        Me.Label268 = New System.Windows.Forms.Label()
        Me.Label269 = New System.Windows.Forms.Label()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.Label270 = New System.Windows.Forms.Label()
        Me.Label271 = New System.Windows.Forms.Label()
        Me.Label272 = New System.Windows.Forms.Label()
        Me.Label273 = New System.Windows.Forms.Label()
        Me.Label274 = New System.Windows.Forms.Label()
        Me.Label275 = New System.Windows.Forms.Label()
        Me.TextBox6 = New System.Windows.Forms.TextBox()
        Me.Label276 = New System.Windows.Forms.Label()
        Me.Label277 = New System.Windows.Forms.Label()
        Me.Label278 = New System.Windows.Forms.Label()
        Me.TextBox7 = New System.Windows.Forms.TextBox()
        Me.TextBox8 = New System.Windows.Forms.TextBox()
        Me.gbFPWelds = New System.Windows.Forms.GroupBox()
        Me.CheckBox4 = New System.Windows.Forms.CheckBox()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.Label279 = New System.Windows.Forms.Label()
        Me.Label280 = New System.Windows.Forms.Label()
        Me.Label281 = New System.Windows.Forms.Label()
        Me.Label282 = New System.Windows.Forms.Label()
        Me.Label283 = New System.Windows.Forms.Label()
        Me.Label284 = New System.Windows.Forms.Label()
        Me.TextBox9 = New System.Windows.Forms.TextBox()
        Me.Label285 = New System.Windows.Forms.Label()
        Me.Label286 = New System.Windows.Forms.Label()
        Me.Label287 = New System.Windows.Forms.Label()
        Me.TextBox10 = New System.Windows.Forms.TextBox()
        Me.TextBox11 = New System.Windows.Forms.TextBox()
        Me.GroupBox8 = New System.Windows.Forms.GroupBox()
        Me.Label288 = New System.Windows.Forms.Label()
        Me.Label289 = New System.Windows.Forms.Label()
        Me.Label290 = New System.Windows.Forms.Label()
        Me.Label291 = New System.Windows.Forms.Label()
        Me.Label292 = New System.Windows.Forms.Label()
        Me.Label293 = New System.Windows.Forms.Label()
        Me.TextBox12 = New System.Windows.Forms.TextBox()
        Me.Label294 = New System.Windows.Forms.Label()
        Me.Label295 = New System.Windows.Forms.Label()
        Me.Label296 = New System.Windows.Forms.Label()
        Me.TextBox13 = New System.Windows.Forms.TextBox()
        Me.TextBox14 = New System.Windows.Forms.TextBox()
        Me.CheckBox5 = New System.Windows.Forms.CheckBox()
        Me.CheckBox6 = New System.Windows.Forms.CheckBox()
        Me.GroupBox9 = New System.Windows.Forms.GroupBox()
        Me.Label297 = New System.Windows.Forms.Label()
        Me.Label298 = New System.Windows.Forms.Label()
        Me.Label299 = New System.Windows.Forms.Label()
        Me.Label300 = New System.Windows.Forms.Label()
        Me.Label301 = New System.Windows.Forms.Label()
        Me.Label302 = New System.Windows.Forms.Label()
        Me.TextBox15 = New System.Windows.Forms.TextBox()
        Me.Label303 = New System.Windows.Forms.Label()
        Me.Label304 = New System.Windows.Forms.Label()
        Me.Label305 = New System.Windows.Forms.Label()
        Me.TextBox16 = New System.Windows.Forms.TextBox()
        Me.TextBox17 = New System.Windows.Forms.TextBox()
        Me.cbOFPLSWelds = New System.Windows.Forms.CheckBox()
        Me.ComboBox5 = New System.Windows.Forms.ComboBox()
        Me.GroupBox10 = New System.Windows.Forms.GroupBox()
        Me.Label306 = New System.Windows.Forms.Label()
        Me.Label307 = New System.Windows.Forms.Label()
        Me.Label308 = New System.Windows.Forms.Label()
        Me.TextBox18 = New System.Windows.Forms.TextBox()
        Me.Label309 = New System.Windows.Forms.Label()
        Me.Label310 = New System.Windows.Forms.Label()
        Me.TextBox19 = New System.Windows.Forms.TextBox()
        Me.Label311 = New System.Windows.Forms.Label()
        Me.Label312 = New System.Windows.Forms.Label()
        Me.ComboBox6 = New System.Windows.Forms.ComboBox()
        Me.GroupBox11 = New System.Windows.Forms.GroupBox()
        Me.Label313 = New System.Windows.Forms.Label()
        Me.Label314 = New System.Windows.Forms.Label()
        Me.Label315 = New System.Windows.Forms.Label()
        Me.Label316 = New System.Windows.Forms.Label()
        Me.Label317 = New System.Windows.Forms.Label()
        Me.Label318 = New System.Windows.Forms.Label()
        Me.Label319 = New System.Windows.Forms.Label()
        Me.Label320 = New System.Windows.Forms.Label()
        Me.Label321 = New System.Windows.Forms.Label()
        Me.TextBox20 = New System.Windows.Forms.TextBox()
        Me.TextBox21 = New System.Windows.Forms.TextBox()
        Me.TextBox22 = New System.Windows.Forms.TextBox()
        Me.Label322 = New System.Windows.Forms.Label()
        Me.tabConcrete = New System.Windows.Forms.TabPage()
        Me.txtTp = New System.Windows.Forms.TextBox()
        Me.txtDp = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.txtBp = New System.Windows.Forms.TextBox()
        Me.Label63 = New System.Windows.Forms.Label()
        Me.Label64 = New System.Windows.Forms.Label()
        Me.Label65 = New System.Windows.Forms.Label()
        Me.cmbFPBoltGrade = New System.Windows.Forms.ComboBox()
        Me.Label66 = New System.Windows.Forms.Label()
        Me.Label67 = New System.Windows.Forms.Label()
        Me.Label68 = New System.Windows.Forms.Label()
        Me.gbBoltArrangement = New System.Windows.Forms.GroupBox()
        Me.txtP1 = New System.Windows.Forms.TextBox()
        Me.txtE1 = New System.Windows.Forms.TextBox()
        Me.txtP2 = New System.Windows.Forms.TextBox()
        Me.txtE2 = New System.Windows.Forms.TextBox()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.txtPedestalDepth = New System.Windows.Forms.TextBox()
        Me.txtPedestalWidth = New System.Windows.Forms.TextBox()
        Me.txtGroutThick = New System.Windows.Forms.TextBox()
        Me.Label62 = New System.Windows.Forms.Label()
        Me.Label60 = New System.Windows.Forms.Label()
        Me.Label57 = New System.Windows.Forms.Label()
        Me.Label61 = New System.Windows.Forms.Label()
        Me.Label59 = New System.Windows.Forms.Label()
        Me.Label58 = New System.Windows.Forms.Label()
        Me.cmbConcGrade = New System.Windows.Forms.ComboBox()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.tabReport = New System.Windows.Forms.TabPage()
        Me.wbDataDisplay = New System.Windows.Forms.WebBrowser()
        Me.tabGenSettings = New System.Windows.Forms.TabPage()
        Me.gbSectionMaterialProperties = New System.Windows.Forms.GroupBox()
        Me.txtFrictionCoeff = New System.Windows.Forms.TextBox()
        Me.txtBasePlateThick = New System.Windows.Forms.TextBox()
        Me.cmbMatGradeBasePlate = New System.Windows.Forms.ComboBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.gbDesignForces = New System.Windows.Forms.GroupBox()
        Me.txtFvEd = New System.Windows.Forms.TextBox()
        Me.txtFcEd = New System.Windows.Forms.TextBox()
        Me.txtFtEd = New System.Windows.Forms.TextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.ComboBox2 = New System.Windows.Forms.ComboBox()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.Label229 = New System.Windows.Forms.Label()
        Me.Label199 = New System.Windows.Forms.Label()
        Me.btnUnitConversionTest = New System.Windows.Forms.Button()
        Me.cmbInputUnits = New System.Windows.Forms.ComboBox()
        Me.cmbOutputUnits = New System.Windows.Forms.ComboBox()
        Me.txtInputValue = New System.Windows.Forms.TextBox()
        Me.txtOutputValue = New System.Windows.Forms.TextBox()
        Me.tabDesignProperties.SuspendLayout()
        Me.tabMainMembers.SuspendLayout()
        Me.gbRightSectionDetails.SuspendLayout()
        Me.gbRightMatProps.SuspendLayout()
        Me.gbRightSecProps.SuspendLayout()
        Me.gbLeftSectionDetails.SuspendLayout()
        Me.gbLeftMatProps.SuspendLayout()
        Me.gbLeftSecProps.SuspendLayout()
        Me.tabPlates.SuspendLayout()
        Me.gbWebPlates.SuspendLayout()
        Me.gbWPRightSection.SuspendLayout()
        Me.gbWPMatProps.SuspendLayout()
        Me.gbWPLeftSection.SuspendLayout()
        Me.gbFlangePlates.SuspendLayout()
        Me.gbIFPRightSection.SuspendLayout()
        Me.gbIFPLeftSection.SuspendLayout()
        Me.gbOFPRightSection.SuspendLayout()
        Me.gbFPMatProps.SuspendLayout()
        Me.gbOFPLeftSection.SuspendLayout()
        Me.tabBolts.SuspendLayout()
        Me.gbWPBolts.SuspendLayout()
        Me.gbWPLSBolts.SuspendLayout()
        CType(Me.nudWPLSNbc, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudWPLSNbr, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbWPRSBolts.SuspendLayout()
        CType(Me.nudWPRSNbr, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudWPRSNbc, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbFPBolts.SuspendLayout()
        Me.gbFPLSBolts.SuspendLayout()
        CType(Me.nudFPLSNbc, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudFPLSNbr, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbFPRSBolts.SuspendLayout()
        CType(Me.nudFPRSNbr, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudFPRSNbc, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabWelds.SuspendLayout()
        Me.gbWPWelds.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.gbFPWelds.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        Me.GroupBox9.SuspendLayout()
        Me.GroupBox10.SuspendLayout()
        Me.GroupBox11.SuspendLayout()
        Me.tabConcrete.SuspendLayout()
        Me.gbBoltArrangement.SuspendLayout()
        Me.tabReport.SuspendLayout()
        Me.tabGenSettings.SuspendLayout()
        Me.gbSectionMaterialProperties.SuspendLayout()
        Me.gbDesignForces.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'tabDesignProperties
        '
        Me.tabDesignProperties.Controls.Add(Me.tabMainMembers)
        Me.tabDesignProperties.Controls.Add(Me.tabPlates)
        Me.tabDesignProperties.Controls.Add(Me.tabBolts)
        Me.tabDesignProperties.Controls.Add(Me.tabWelds)
        Me.tabDesignProperties.Controls.Add(Me.tabConcrete)
        Me.tabDesignProperties.Controls.Add(Me.tabReport)
        Me.tabDesignProperties.Controls.Add(Me.tabGenSettings)
        Me.tabDesignProperties.HotTrack = True
        Me.tabDesignProperties.Location = New System.Drawing.Point(12, 12)
        Me.tabDesignProperties.Name = "tabDesignProperties"
        Me.tabDesignProperties.SelectedIndex = 0
        Me.tabDesignProperties.Size = New System.Drawing.Size(806, 453)
        Me.tabDesignProperties.TabIndex = 0
        '
        'tabMainMembers
        '
        Me.tabMainMembers.BackColor = System.Drawing.SystemColors.Control
        Me.tabMainMembers.Controls.Add(Me.gbRightSectionDetails)
        Me.tabMainMembers.Controls.Add(Me.gbLeftSectionDetails)
        Me.tabMainMembers.Location = New System.Drawing.Point(4, 22)
        Me.tabMainMembers.Name = "tabMainMembers"
        Me.tabMainMembers.Padding = New System.Windows.Forms.Padding(3)
        Me.tabMainMembers.Size = New System.Drawing.Size(798, 427)
        Me.tabMainMembers.TabIndex = 1
        Me.tabMainMembers.Text = "Main Member"
        '
        'gbRightSectionDetails
        '
        Me.gbRightSectionDetails.Controls.Add(Me.cbCopyLeftMaterial)
        Me.gbRightSectionDetails.Controls.Add(Me.cbCopyLeftMember)
        Me.gbRightSectionDetails.Controls.Add(Me.gbRightMatProps)
        Me.gbRightSectionDetails.Controls.Add(Me.cmbRSMatDatabase)
        Me.gbRightSectionDetails.Controls.Add(Me.cmbRSMatGrade)
        Me.gbRightSectionDetails.Controls.Add(Me.Label85)
        Me.gbRightSectionDetails.Controls.Add(Me.Label86)
        Me.gbRightSectionDetails.Controls.Add(Me.gbRightSecProps)
        Me.gbRightSectionDetails.Controls.Add(Me.cmbRSSecDatabase)
        Me.gbRightSectionDetails.Controls.Add(Me.cmbRSSecType)
        Me.gbRightSectionDetails.Controls.Add(Me.Label120)
        Me.gbRightSectionDetails.Controls.Add(Me.cmbRSSecProfiles)
        Me.gbRightSectionDetails.Controls.Add(Me.Label121)
        Me.gbRightSectionDetails.Controls.Add(Me.Label122)
        Me.gbRightSectionDetails.ForeColor = System.Drawing.Color.Navy
        Me.gbRightSectionDetails.Location = New System.Drawing.Point(400, 6)
        Me.gbRightSectionDetails.Name = "gbRightSectionDetails"
        Me.gbRightSectionDetails.Size = New System.Drawing.Size(388, 400)
        Me.gbRightSectionDetails.TabIndex = 1
        Me.gbRightSectionDetails.TabStop = False
        Me.gbRightSectionDetails.Text = "Right Section"
        '
        'cbCopyLeftMaterial
        '
        Me.cbCopyLeftMaterial.AutoSize = True
        Me.cbCopyLeftMaterial.ForeColor = System.Drawing.Color.Purple
        Me.cbCopyLeftMaterial.Location = New System.Drawing.Point(11, 249)
        Me.cbCopyLeftMaterial.Name = "cbCopyLeftMaterial"
        Me.cbCopyLeftMaterial.Size = New System.Drawing.Size(208, 17)
        Me.cbCopyLeftMaterial.TabIndex = 8
        Me.cbCopyLeftMaterial.Text = "C&opy Material Details from Left Section"
        Me.cbCopyLeftMaterial.UseVisualStyleBackColor = True
        '
        'cbCopyLeftMember
        '
        Me.cbCopyLeftMember.AutoSize = True
        Me.cbCopyLeftMember.ForeColor = System.Drawing.Color.Purple
        Me.cbCopyLeftMember.Location = New System.Drawing.Point(9, 19)
        Me.cbCopyLeftMember.Name = "cbCopyLeftMember"
        Me.cbCopyLeftMember.Size = New System.Drawing.Size(209, 17)
        Me.cbCopyLeftMember.TabIndex = 0
        Me.cbCopyLeftMember.Text = "&Copy Member Details from Left Section"
        Me.cbCopyLeftMember.UseVisualStyleBackColor = True
        '
        'gbRightMatProps
        '
        Me.gbRightMatProps.Controls.Add(Me.Label41)
        Me.gbRightMatProps.Controls.Add(Me.Label52)
        Me.gbRightMatProps.Controls.Add(Me.Label53)
        Me.gbRightMatProps.Controls.Add(Me.txtRSFu)
        Me.gbRightMatProps.Controls.Add(Me.Label54)
        Me.gbRightMatProps.Controls.Add(Me.Label83)
        Me.gbRightMatProps.Controls.Add(Me.txtRSFy)
        Me.gbRightMatProps.Controls.Add(Me.Label84)
        Me.gbRightMatProps.ForeColor = System.Drawing.Color.Navy
        Me.gbRightMatProps.Location = New System.Drawing.Point(11, 325)
        Me.gbRightMatProps.Name = "gbRightMatProps"
        Me.gbRightMatProps.Size = New System.Drawing.Size(363, 61)
        Me.gbRightMatProps.TabIndex = 13
        Me.gbRightMatProps.TabStop = False
        Me.gbRightMatProps.Text = "Material Properties"
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Location = New System.Drawing.Point(176, 25)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(19, 13)
        Me.Label41.TabIndex = 44
        Me.Label41.Text = "Fu"
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.Location = New System.Drawing.Point(322, 26)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(29, 13)
        Me.Label52.TabIndex = 46
        Me.Label52.Text = "MPa"
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.Location = New System.Drawing.Point(195, 25)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(10, 13)
        Me.Label53.TabIndex = 45
        Me.Label53.Text = ":"
        '
        'txtRSFu
        '
        Me.txtRSFu.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtRSFu.Enabled = False
        Me.txtRSFu.Location = New System.Drawing.Point(242, 23)
        Me.txtRSFu.MaxLength = 8
        Me.txtRSFu.Multiline = True
        Me.txtRSFu.Name = "txtRSFu"
        Me.txtRSFu.ReadOnly = True
        Me.txtRSFu.Size = New System.Drawing.Size(74, 18)
        Me.txtRSFu.TabIndex = 28
        Me.txtRSFu.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label54
        '
        Me.Label54.AutoSize = True
        Me.Label54.Location = New System.Drawing.Point(12, 25)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(18, 13)
        Me.Label54.TabIndex = 10
        Me.Label54.Text = "Fy"
        '
        'Label83
        '
        Me.Label83.AutoSize = True
        Me.Label83.Location = New System.Drawing.Point(127, 25)
        Me.Label83.Name = "Label83"
        Me.Label83.Size = New System.Drawing.Size(29, 13)
        Me.Label83.TabIndex = 32
        Me.Label83.Text = "MPa"
        '
        'txtRSFy
        '
        Me.txtRSFy.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtRSFy.Enabled = False
        Me.txtRSFy.Location = New System.Drawing.Point(45, 23)
        Me.txtRSFy.MaxLength = 8
        Me.txtRSFy.Multiline = True
        Me.txtRSFy.Name = "txtRSFy"
        Me.txtRSFy.ReadOnly = True
        Me.txtRSFy.Size = New System.Drawing.Size(74, 18)
        Me.txtRSFy.TabIndex = 24
        Me.txtRSFy.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label84
        '
        Me.Label84.AutoSize = True
        Me.Label84.Location = New System.Drawing.Point(31, 25)
        Me.Label84.Name = "Label84"
        Me.Label84.Size = New System.Drawing.Size(10, 13)
        Me.Label84.TabIndex = 15
        Me.Label84.Text = ":"
        '
        'cmbRSMatDatabase
        '
        Me.cmbRSMatDatabase.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbRSMatDatabase.FormattingEnabled = True
        Me.cmbRSMatDatabase.Location = New System.Drawing.Point(11, 290)
        Me.cmbRSMatDatabase.Name = "cmbRSMatDatabase"
        Me.cmbRSMatDatabase.Size = New System.Drawing.Size(106, 21)
        Me.cmbRSMatDatabase.TabIndex = 10
        '
        'cmbRSMatGrade
        '
        Me.cmbRSMatGrade.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbRSMatGrade.FormattingEnabled = True
        Me.cmbRSMatGrade.IntegralHeight = False
        Me.cmbRSMatGrade.Location = New System.Drawing.Point(141, 290)
        Me.cmbRSMatGrade.Name = "cmbRSMatGrade"
        Me.cmbRSMatGrade.Size = New System.Drawing.Size(106, 21)
        Me.cmbRSMatGrade.TabIndex = 12
        '
        'Label85
        '
        Me.Label85.AutoSize = True
        Me.Label85.Location = New System.Drawing.Point(138, 274)
        Me.Label85.Name = "Label85"
        Me.Label85.Size = New System.Drawing.Size(79, 13)
        Me.Label85.TabIndex = 11
        Me.Label85.Text = "M&aterial Grade:"
        '
        'Label86
        '
        Me.Label86.AutoSize = True
        Me.Label86.Location = New System.Drawing.Point(8, 274)
        Me.Label86.Name = "Label86"
        Me.Label86.Size = New System.Drawing.Size(96, 13)
        Me.Label86.TabIndex = 9
        Me.Label86.Text = "Materia&l Database:"
        '
        'gbRightSecProps
        '
        Me.gbRightSecProps.Controls.Add(Me.Label186)
        Me.gbRightSecProps.Controls.Add(Me.Label196)
        Me.gbRightSecProps.Controls.Add(Me.Label197)
        Me.gbRightSecProps.Controls.Add(Me.txtRSk)
        Me.gbRightSecProps.Controls.Add(Me.Label87)
        Me.gbRightSecProps.Controls.Add(Me.txtRSMinorModulus)
        Me.gbRightSecProps.Controls.Add(Me.Label91)
        Me.gbRightSecProps.Controls.Add(Me.txtRSMajorModulus)
        Me.gbRightSecProps.Controls.Add(Me.Label92)
        Me.gbRightSecProps.Controls.Add(Me.txtRSMinorInertia)
        Me.gbRightSecProps.Controls.Add(Me.Label93)
        Me.gbRightSecProps.Controls.Add(Me.Label94)
        Me.gbRightSecProps.Controls.Add(Me.Label95)
        Me.gbRightSecProps.Controls.Add(Me.Label96)
        Me.gbRightSecProps.Controls.Add(Me.Label97)
        Me.gbRightSecProps.Controls.Add(Me.Label98)
        Me.gbRightSecProps.Controls.Add(Me.Label99)
        Me.gbRightSecProps.Controls.Add(Me.Label100)
        Me.gbRightSecProps.Controls.Add(Me.Label103)
        Me.gbRightSecProps.Controls.Add(Me.Label105)
        Me.gbRightSecProps.Controls.Add(Me.Label106)
        Me.gbRightSecProps.Controls.Add(Me.txtRSMajorInertia)
        Me.gbRightSecProps.Controls.Add(Me.Label107)
        Me.gbRightSecProps.Controls.Add(Me.Label108)
        Me.gbRightSecProps.Controls.Add(Me.Label109)
        Me.gbRightSecProps.Controls.Add(Me.Label110)
        Me.gbRightSecProps.Controls.Add(Me.Label111)
        Me.gbRightSecProps.Controls.Add(Me.Label112)
        Me.gbRightSecProps.Controls.Add(Me.txtRSRootRadius)
        Me.gbRightSecProps.Controls.Add(Me.Label113)
        Me.gbRightSecProps.Controls.Add(Me.Label114)
        Me.gbRightSecProps.Controls.Add(Me.Label115)
        Me.gbRightSecProps.Controls.Add(Me.Label116)
        Me.gbRightSecProps.Controls.Add(Me.txtRSOverallDepth)
        Me.gbRightSecProps.Controls.Add(Me.Label117)
        Me.gbRightSecProps.Controls.Add(Me.Label118)
        Me.gbRightSecProps.Controls.Add(Me.txtRSWebThickness)
        Me.gbRightSecProps.Controls.Add(Me.Label119)
        Me.gbRightSecProps.Controls.Add(Me.txtRSFlangeWidth)
        Me.gbRightSecProps.Controls.Add(Me.txtRSFlangeThickness)
        Me.gbRightSecProps.ForeColor = System.Drawing.Color.Navy
        Me.gbRightSecProps.Location = New System.Drawing.Point(9, 89)
        Me.gbRightSecProps.Name = "gbRightSecProps"
        Me.gbRightSecProps.Size = New System.Drawing.Size(363, 154)
        Me.gbRightSecProps.TabIndex = 7
        Me.gbRightSecProps.TabStop = False
        Me.gbRightSecProps.Text = "Section Properties"
        '
        'Label186
        '
        Me.Label186.AutoSize = True
        Me.Label186.Location = New System.Drawing.Point(324, 24)
        Me.Label186.Name = "Label186"
        Me.Label186.Size = New System.Drawing.Size(23, 13)
        Me.Label186.TabIndex = 62
        Me.Label186.Text = "mm"
        '
        'Label196
        '
        Me.Label196.AutoSize = True
        Me.Label196.Location = New System.Drawing.Point(197, 24)
        Me.Label196.Name = "Label196"
        Me.Label196.Size = New System.Drawing.Size(10, 13)
        Me.Label196.TabIndex = 60
        Me.Label196.Text = ":"
        '
        'Label197
        '
        Me.Label197.AutoSize = True
        Me.Label197.Location = New System.Drawing.Point(178, 25)
        Me.Label197.Name = "Label197"
        Me.Label197.Size = New System.Drawing.Size(13, 13)
        Me.Label197.TabIndex = 59
        Me.Label197.Text = "k"
        '
        'txtRSk
        '
        Me.txtRSk.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtRSk.Enabled = False
        Me.txtRSk.Location = New System.Drawing.Point(213, 23)
        Me.txtRSk.MaxLength = 8
        Me.txtRSk.Multiline = True
        Me.txtRSk.Name = "txtRSk"
        Me.txtRSk.ReadOnly = True
        Me.txtRSk.Size = New System.Drawing.Size(107, 18)
        Me.txtRSk.TabIndex = 61
        Me.txtRSk.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label87
        '
        Me.Label87.AutoSize = True
        Me.Label87.Location = New System.Drawing.Point(178, 121)
        Me.Label87.Name = "Label87"
        Me.Label87.Size = New System.Drawing.Size(19, 13)
        Me.Label87.TabIndex = 53
        Me.Label87.Text = "Sy"
        '
        'txtRSMinorModulus
        '
        Me.txtRSMinorModulus.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtRSMinorModulus.Enabled = False
        Me.txtRSMinorModulus.Location = New System.Drawing.Point(214, 119)
        Me.txtRSMinorModulus.MaxLength = 8
        Me.txtRSMinorModulus.Multiline = True
        Me.txtRSMinorModulus.Name = "txtRSMinorModulus"
        Me.txtRSMinorModulus.ReadOnly = True
        Me.txtRSMinorModulus.Size = New System.Drawing.Size(106, 18)
        Me.txtRSMinorModulus.TabIndex = 28
        Me.txtRSMinorModulus.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label91
        '
        Me.Label91.AutoSize = True
        Me.Label91.Location = New System.Drawing.Point(324, 122)
        Me.Label91.Name = "Label91"
        Me.Label91.Size = New System.Drawing.Size(35, 13)
        Me.Label91.TabIndex = 55
        Me.Label91.Text = "mm^3"
        '
        'txtRSMajorModulus
        '
        Me.txtRSMajorModulus.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtRSMajorModulus.Enabled = False
        Me.txtRSMajorModulus.Location = New System.Drawing.Point(214, 92)
        Me.txtRSMajorModulus.MaxLength = 8
        Me.txtRSMajorModulus.Multiline = True
        Me.txtRSMajorModulus.Name = "txtRSMajorModulus"
        Me.txtRSMajorModulus.ReadOnly = True
        Me.txtRSMajorModulus.Size = New System.Drawing.Size(106, 18)
        Me.txtRSMajorModulus.TabIndex = 28
        Me.txtRSMajorModulus.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label92
        '
        Me.Label92.AutoSize = True
        Me.Label92.Location = New System.Drawing.Point(197, 121)
        Me.Label92.Name = "Label92"
        Me.Label92.Size = New System.Drawing.Size(10, 13)
        Me.Label92.TabIndex = 54
        Me.Label92.Text = ":"
        '
        'txtRSMinorInertia
        '
        Me.txtRSMinorInertia.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtRSMinorInertia.Enabled = False
        Me.txtRSMinorInertia.Location = New System.Drawing.Point(213, 67)
        Me.txtRSMinorInertia.MaxLength = 8
        Me.txtRSMinorInertia.Multiline = True
        Me.txtRSMinorInertia.Name = "txtRSMinorInertia"
        Me.txtRSMinorInertia.ReadOnly = True
        Me.txtRSMinorInertia.Size = New System.Drawing.Size(106, 18)
        Me.txtRSMinorInertia.TabIndex = 28
        Me.txtRSMinorInertia.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label93
        '
        Me.Label93.AutoSize = True
        Me.Label93.Location = New System.Drawing.Point(178, 95)
        Me.Label93.Name = "Label93"
        Me.Label93.Size = New System.Drawing.Size(19, 13)
        Me.Label93.TabIndex = 50
        Me.Label93.Text = "Sx"
        '
        'Label94
        '
        Me.Label94.AutoSize = True
        Me.Label94.Location = New System.Drawing.Point(324, 96)
        Me.Label94.Name = "Label94"
        Me.Label94.Size = New System.Drawing.Size(35, 13)
        Me.Label94.TabIndex = 52
        Me.Label94.Text = "mm^3"
        '
        'Label95
        '
        Me.Label95.AutoSize = True
        Me.Label95.Location = New System.Drawing.Point(197, 95)
        Me.Label95.Name = "Label95"
        Me.Label95.Size = New System.Drawing.Size(10, 13)
        Me.Label95.TabIndex = 51
        Me.Label95.Text = ":"
        '
        'Label96
        '
        Me.Label96.AutoSize = True
        Me.Label96.Location = New System.Drawing.Point(178, 69)
        Me.Label96.Name = "Label96"
        Me.Label96.Size = New System.Drawing.Size(15, 13)
        Me.Label96.TabIndex = 47
        Me.Label96.Text = "Iy"
        '
        'Label97
        '
        Me.Label97.AutoSize = True
        Me.Label97.Location = New System.Drawing.Point(324, 70)
        Me.Label97.Name = "Label97"
        Me.Label97.Size = New System.Drawing.Size(35, 13)
        Me.Label97.TabIndex = 49
        Me.Label97.Text = "mm^4"
        '
        'Label98
        '
        Me.Label98.AutoSize = True
        Me.Label98.Location = New System.Drawing.Point(197, 69)
        Me.Label98.Name = "Label98"
        Me.Label98.Size = New System.Drawing.Size(10, 13)
        Me.Label98.TabIndex = 48
        Me.Label98.Text = ":"
        '
        'Label99
        '
        Me.Label99.AutoSize = True
        Me.Label99.Location = New System.Drawing.Point(178, 46)
        Me.Label99.Name = "Label99"
        Me.Label99.Size = New System.Drawing.Size(15, 13)
        Me.Label99.TabIndex = 44
        Me.Label99.Text = "Ix"
        '
        'Label100
        '
        Me.Label100.AutoSize = True
        Me.Label100.Location = New System.Drawing.Point(324, 47)
        Me.Label100.Name = "Label100"
        Me.Label100.Size = New System.Drawing.Size(35, 13)
        Me.Label100.TabIndex = 46
        Me.Label100.Text = "mm^4"
        '
        'Label103
        '
        Me.Label103.AutoSize = True
        Me.Label103.Location = New System.Drawing.Point(197, 46)
        Me.Label103.Name = "Label103"
        Me.Label103.Size = New System.Drawing.Size(10, 13)
        Me.Label103.TabIndex = 45
        Me.Label103.Text = ":"
        '
        'Label105
        '
        Me.Label105.AutoSize = True
        Me.Label105.Location = New System.Drawing.Point(127, 122)
        Me.Label105.Name = "Label105"
        Me.Label105.Size = New System.Drawing.Size(23, 13)
        Me.Label105.TabIndex = 43
        Me.Label105.Text = "mm"
        '
        'Label106
        '
        Me.Label106.AutoSize = True
        Me.Label106.Location = New System.Drawing.Point(31, 121)
        Me.Label106.Name = "Label106"
        Me.Label106.Size = New System.Drawing.Size(10, 13)
        Me.Label106.TabIndex = 42
        Me.Label106.Text = ":"
        '
        'txtRSMajorInertia
        '
        Me.txtRSMajorInertia.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtRSMajorInertia.Enabled = False
        Me.txtRSMajorInertia.Location = New System.Drawing.Point(213, 44)
        Me.txtRSMajorInertia.MaxLength = 8
        Me.txtRSMajorInertia.Multiline = True
        Me.txtRSMajorInertia.Name = "txtRSMajorInertia"
        Me.txtRSMajorInertia.ReadOnly = True
        Me.txtRSMajorInertia.Size = New System.Drawing.Size(106, 18)
        Me.txtRSMajorInertia.TabIndex = 28
        Me.txtRSMajorInertia.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label107
        '
        Me.Label107.AutoSize = True
        Me.Label107.Location = New System.Drawing.Point(12, 122)
        Me.Label107.Name = "Label107"
        Me.Label107.Size = New System.Drawing.Size(10, 13)
        Me.Label107.TabIndex = 41
        Me.Label107.Text = "r"
        '
        'Label108
        '
        Me.Label108.AutoSize = True
        Me.Label108.Location = New System.Drawing.Point(127, 97)
        Me.Label108.Name = "Label108"
        Me.Label108.Size = New System.Drawing.Size(23, 13)
        Me.Label108.TabIndex = 40
        Me.Label108.Text = "mm"
        '
        'Label109
        '
        Me.Label109.AutoSize = True
        Me.Label109.Location = New System.Drawing.Point(31, 96)
        Me.Label109.Name = "Label109"
        Me.Label109.Size = New System.Drawing.Size(10, 13)
        Me.Label109.TabIndex = 39
        Me.Label109.Text = ":"
        '
        'Label110
        '
        Me.Label110.AutoSize = True
        Me.Label110.Location = New System.Drawing.Point(12, 97)
        Me.Label110.Name = "Label110"
        Me.Label110.Size = New System.Drawing.Size(18, 13)
        Me.Label110.TabIndex = 38
        Me.Label110.Text = "tw"
        '
        'Label111
        '
        Me.Label111.AutoSize = True
        Me.Label111.Location = New System.Drawing.Point(127, 75)
        Me.Label111.Name = "Label111"
        Me.Label111.Size = New System.Drawing.Size(23, 13)
        Me.Label111.TabIndex = 37
        Me.Label111.Text = "mm"
        '
        'Label112
        '
        Me.Label112.AutoSize = True
        Me.Label112.Location = New System.Drawing.Point(31, 74)
        Me.Label112.Name = "Label112"
        Me.Label112.Size = New System.Drawing.Size(10, 13)
        Me.Label112.TabIndex = 36
        Me.Label112.Text = ":"
        '
        'txtRSRootRadius
        '
        Me.txtRSRootRadius.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtRSRootRadius.Enabled = False
        Me.txtRSRootRadius.Location = New System.Drawing.Point(47, 119)
        Me.txtRSRootRadius.MaxLength = 8
        Me.txtRSRootRadius.Multiline = True
        Me.txtRSRootRadius.Name = "txtRSRootRadius"
        Me.txtRSRootRadius.ReadOnly = True
        Me.txtRSRootRadius.Size = New System.Drawing.Size(74, 18)
        Me.txtRSRootRadius.TabIndex = 28
        Me.txtRSRootRadius.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label113
        '
        Me.Label113.AutoSize = True
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
        InitializeComponentPart6()
    End Sub
    Friend WithEvents Label186 As System.Windows.Forms.Label
    Friend WithEvents Label196 As System.Windows.Forms.Label
    Friend WithEvents Label197 As System.Windows.Forms.Label
    Friend WithEvents txtRSk As System.Windows.Forms.TextBox
    Friend WithEvents gbLeftSecProps As System.Windows.Forms.GroupBox
    Friend WithEvents Label184 As System.Windows.Forms.Label
    Friend WithEvents Label185 As System.Windows.Forms.Label
    Friend WithEvents lblk As System.Windows.Forms.Label
    Friend WithEvents txtLSk As System.Windows.Forms.TextBox
    Friend WithEvents Label80 As System.Windows.Forms.Label
    Friend WithEvents txtLSMinorModulus As System.Windows.Forms.TextBox
    Friend WithEvents Label81 As System.Windows.Forms.Label
    Friend WithEvents txtLSMajorModulus As System.Windows.Forms.TextBox
    Friend WithEvents Label82 As System.Windows.Forms.Label
    Friend WithEvents txtLSMinorInertia As System.Windows.Forms.TextBox
    Friend WithEvents Label77 As System.Windows.Forms.Label
    Friend WithEvents Label78 As System.Windows.Forms.Label
    Friend WithEvents Label79 As System.Windows.Forms.Label
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents Label50 As System.Windows.Forms.Label
    Friend WithEvents Label51 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents Label74 As System.Windows.Forms.Label
    Friend WithEvents Label75 As System.Windows.Forms.Label
    Friend WithEvents txtLSMajorInertia As System.Windows.Forms.TextBox
    Friend WithEvents Label76 As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label48 As System.Windows.Forms.Label
    Friend WithEvents Label73 As System.Windows.Forms.Label
    Friend WithEvents Label69 As System.Windows.Forms.Label
    Friend WithEvents Label71 As System.Windows.Forms.Label
    Friend WithEvents txtLSRootRadius As System.Windows.Forms.TextBox
    Friend WithEvents Label72 As System.Windows.Forms.Label
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents txtLSWebThickness As System.Windows.Forms.TextBox
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents txtLSFlangeWidth As System.Windows.Forms.TextBox
    Friend WithEvents txtLSFlangeThickness As System.Windows.Forms.TextBox
    Friend WithEvents cmbLSSecDatabase As System.Windows.Forms.ComboBox
    Friend WithEvents cmbLSSecType As System.Windows.Forms.ComboBox
    Friend WithEvents Label70 As System.Windows.Forms.Label
    Friend WithEvents cmbLSSecProfiles As System.Windows.Forms.ComboBox
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents tabPlates As System.Windows.Forms.TabPage
    Friend WithEvents gbWebPlates As System.Windows.Forms.GroupBox
    Friend WithEvents cbConsiderWPBothSides As System.Windows.Forms.CheckBox
    Friend WithEvents gbWPRightSection As System.Windows.Forms.GroupBox
    Friend WithEvents Label158 As System.Windows.Forms.Label
    Friend WithEvents Label159 As System.Windows.Forms.Label
    Friend WithEvents Label160 As System.Windows.Forms.Label
    Friend WithEvents Label178 As System.Windows.Forms.Label
    Friend WithEvents Label179 As System.Windows.Forms.Label
    Friend WithEvents Label180 As System.Windows.Forms.Label
    Friend WithEvents txtWPRSLength As System.Windows.Forms.TextBox
    Friend WithEvents Label181 As System.Windows.Forms.Label
    Friend WithEvents Label182 As System.Windows.Forms.Label
    Friend WithEvents Label183 As System.Windows.Forms.Label
    Friend WithEvents txtWPRSHeight As System.Windows.Forms.TextBox
    Friend WithEvents txtWPRSThickness As System.Windows.Forms.TextBox
    Friend WithEvents cbWPCopyLS As System.Windows.Forms.CheckBox
    Friend WithEvents cbConsiderWebPlates As System.Windows.Forms.CheckBox
    Friend WithEvents gbWPMatProps As System.Windows.Forms.GroupBox
    Friend WithEvents Label123 As System.Windows.Forms.Label
    Friend WithEvents Label124 As System.Windows.Forms.Label
    Friend WithEvents Label125 As System.Windows.Forms.Label
    Friend WithEvents txtWPFu As System.Windows.Forms.TextBox
    Friend WithEvents Label126 As System.Windows.Forms.Label
    Friend WithEvents Label127 As System.Windows.Forms.Label
    Friend WithEvents txtWPFy As System.Windows.Forms.TextBox
    Friend WithEvents Label128 As System.Windows.Forms.Label
    Friend WithEvents cmbWPMatDB As System.Windows.Forms.ComboBox
    Friend WithEvents cmbWPMatGrade As System.Windows.Forms.ComboBox
    Friend WithEvents Label129 As System.Windows.Forms.Label
    Friend WithEvents Label130 As System.Windows.Forms.Label
    Friend WithEvents gbWPLeftSection As System.Windows.Forms.GroupBox
    Friend WithEvents Label149 As System.Windows.Forms.Label
    Friend WithEvents Label150 As System.Windows.Forms.Label
    Friend WithEvents Label151 As System.Windows.Forms.Label
    Friend WithEvents Label152 As System.Windows.Forms.Label
    Friend WithEvents Label153 As System.Windows.Forms.Label
    Friend WithEvents Label154 As System.Windows.Forms.Label
    Friend WithEvents txtWPLSLength As System.Windows.Forms.TextBox
    Friend WithEvents Label155 As System.Windows.Forms.Label
    Friend WithEvents Label156 As System.Windows.Forms.Label
    Friend WithEvents Label157 As System.Windows.Forms.Label
    Friend WithEvents txtWPLSHeight As System.Windows.Forms.TextBox
    Friend WithEvents txtWPLSThickness As System.Windows.Forms.TextBox
    Friend WithEvents gbFlangePlates As System.Windows.Forms.GroupBox
    Friend WithEvents cbIFPCopyLS As System.Windows.Forms.CheckBox
    Friend WithEvents gbIFPRightSection As System.Windows.Forms.GroupBox
    Friend WithEvents Label131 As System.Windows.Forms.Label
    Friend WithEvents Label132 As System.Windows.Forms.Label
    Friend WithEvents Label133 As System.Windows.Forms.Label
    Friend WithEvents Label134 As System.Windows.Forms.Label
    Friend WithEvents Label135 As System.Windows.Forms.Label
    Friend WithEvents Label136 As System.Windows.Forms.Label
    Friend WithEvents txtIFPRSLength As System.Windows.Forms.TextBox
    Friend WithEvents Label137 As System.Windows.Forms.Label
    Friend WithEvents Label138 As System.Windows.Forms.Label
    Friend WithEvents Label139 As System.Windows.Forms.Label
    Friend WithEvents txtIFPRSWidth As System.Windows.Forms.TextBox
    Friend WithEvents txtIFPRSThickness As System.Windows.Forms.TextBox
    Friend WithEvents gbIFPLeftSection As System.Windows.Forms.GroupBox
    Friend WithEvents Label140 As System.Windows.Forms.Label
    Friend WithEvents Label141 As System.Windows.Forms.Label
    Friend WithEvents Label142 As System.Windows.Forms.Label
    Friend WithEvents Label143 As System.Windows.Forms.Label
    Friend WithEvents Label144 As System.Windows.Forms.Label
    Friend WithEvents Label145 As System.Windows.Forms.Label
    Friend WithEvents txtIFPLSLength As System.Windows.Forms.TextBox
    Friend WithEvents Label146 As System.Windows.Forms.Label
    Friend WithEvents Label147 As System.Windows.Forms.Label
    Friend WithEvents Label148 As System.Windows.Forms.Label
    Friend WithEvents txtIFPLSWidth As System.Windows.Forms.TextBox
    Friend WithEvents txtIFPLSThickness As System.Windows.Forms.TextBox
    Friend WithEvents cbOFPCopyLS As System.Windows.Forms.CheckBox
    Friend WithEvents cbConsiderInnerFlangePlates As System.Windows.Forms.CheckBox
    Friend WithEvents gbOFPRightSection As System.Windows.Forms.GroupBox
    Friend WithEvents Label169 As System.Windows.Forms.Label
    Friend WithEvents Label170 As System.Windows.Forms.Label
    Friend WithEvents Label171 As System.Windows.Forms.Label
    Friend WithEvents Label172 As System.Windows.Forms.Label
    Friend WithEvents Label173 As System.Windows.Forms.Label
    Friend WithEvents Label174 As System.Windows.Forms.Label
    Friend WithEvents txtOFPRSLength As System.Windows.Forms.TextBox
    Friend WithEvents Label175 As System.Windows.Forms.Label
    Friend WithEvents Label176 As System.Windows.Forms.Label
    Friend WithEvents Label177 As System.Windows.Forms.Label
    Friend WithEvents txtOFPRSWidth As System.Windows.Forms.TextBox
    Friend WithEvents txtOFPRSThickness As System.Windows.Forms.TextBox
    Friend WithEvents cbConsiderOuterFlangePlates As System.Windows.Forms.CheckBox
    Friend WithEvents cmbFPMatGrade As System.Windows.Forms.ComboBox
    Friend WithEvents gbFPMatProps As System.Windows.Forms.GroupBox
    Friend WithEvents Label161 As System.Windows.Forms.Label
    Friend WithEvents Label162 As System.Windows.Forms.Label
    Friend WithEvents Label163 As System.Windows.Forms.Label
    Friend WithEvents txtFPFu As System.Windows.Forms.TextBox
    Friend WithEvents Label164 As System.Windows.Forms.Label
    Friend WithEvents Label165 As System.Windows.Forms.Label
    Friend WithEvents txtFPFy As System.Windows.Forms.TextBox
    Friend WithEvents Label166 As System.Windows.Forms.Label
    Friend WithEvents Label167 As System.Windows.Forms.Label
    Friend WithEvents cmbFPMatDB As System.Windows.Forms.ComboBox
    Friend WithEvents gbOFPLeftSection As System.Windows.Forms.GroupBox
    Friend WithEvents Label187 As System.Windows.Forms.Label
    Friend WithEvents Label188 As System.Windows.Forms.Label
    Friend WithEvents Label189 As System.Windows.Forms.Label
    Friend WithEvents Label190 As System.Windows.Forms.Label
    Friend WithEvents Label191 As System.Windows.Forms.Label
    Friend WithEvents Label192 As System.Windows.Forms.Label
    Friend WithEvents Label193 As System.Windows.Forms.Label
    Friend WithEvents Label194 As System.Windows.Forms.Label
    Friend WithEvents Label195 As System.Windows.Forms.Label
    Friend WithEvents txtOFPLSWidth As System.Windows.Forms.TextBox
    Friend WithEvents txtOFPLSThickness As System.Windows.Forms.TextBox
    Friend WithEvents Label168 As System.Windows.Forms.Label
    Friend WithEvents tabBolts As System.Windows.Forms.TabPage
    Friend WithEvents lblWPBoltFy As System.Windows.Forms.Label
    Friend WithEvents Label230 As System.Windows.Forms.Label
    Friend WithEvents Label231 As System.Windows.Forms.Label
    Friend WithEvents Label232 As System.Windows.Forms.Label
    Friend WithEvents Label233 As System.Windows.Forms.Label
    Friend WithEvents Label234 As System.Windows.Forms.Label
    Friend WithEvents Label235 As System.Windows.Forms.Label
    Friend WithEvents Label236 As System.Windows.Forms.Label
    Friend WithEvents Label237 As System.Windows.Forms.Label
    Friend WithEvents Label238 As System.Windows.Forms.Label
    Friend WithEvents Label239 As System.Windows.Forms.Label
    Friend WithEvents Label240 As System.Windows.Forms.Label
    Friend WithEvents Label241 As System.Windows.Forms.Label
    Friend WithEvents Label242 As System.Windows.Forms.Label
    Friend WithEvents Label243 As System.Windows.Forms.Label
    Friend WithEvents Label244 As System.Windows.Forms.Label
    Friend WithEvents Label245 As System.Windows.Forms.Label
    Friend WithEvents Label246 As System.Windows.Forms.Label
    Friend WithEvents Label247 As System.Windows.Forms.Label
    Friend WithEvents Label248 As System.Windows.Forms.Label
    Friend WithEvents Label249 As System.Windows.Forms.Label
    Friend WithEvents Label250 As System.Windows.Forms.Label
    Friend WithEvents Label251 As System.Windows.Forms.Label
    Friend WithEvents Label252 As System.Windows.Forms.Label
    Friend WithEvents gbFPBolts As System.Windows.Forms.GroupBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents tabWelds As System.Windows.Forms.TabPage
    Friend WithEvents gbWPWelds As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents Label253 As System.Windows.Forms.Label
    Friend WithEvents Label254 As System.Windows.Forms.Label
    Friend WithEvents Label255 As System.Windows.Forms.Label
    Friend WithEvents Label256 As System.Windows.Forms.Label
    Friend WithEvents Label257 As System.Windows.Forms.Label
    Friend WithEvents Label258 As System.Windows.Forms.Label
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Label259 As System.Windows.Forms.Label
    Friend WithEvents Label260 As System.Windows.Forms.Label
    Friend WithEvents Label261 As System.Windows.Forms.Label
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents CheckBox2 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox3 As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents Label262 As System.Windows.Forms.Label
    Friend WithEvents Label263 As System.Windows.Forms.Label
    Friend WithEvents Label264 As System.Windows.Forms.Label
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents Label265 As System.Windows.Forms.Label
    Friend WithEvents Label266 As System.Windows.Forms.Label
    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents Label267 As System.Windows.Forms.Label
    Friend WithEvents ComboBox3 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox4 As System.Windows.Forms.ComboBox
    Friend WithEvents Label268 As System.Windows.Forms.Label
    Friend WithEvents Label269 As System.Windows.Forms.Label
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents Label270 As System.Windows.Forms.Label
    Friend WithEvents Label271 As System.Windows.Forms.Label
    Friend WithEvents Label272 As System.Windows.Forms.Label
    Friend WithEvents Label273 As System.Windows.Forms.Label
    Friend WithEvents Label274 As System.Windows.Forms.Label
    Friend WithEvents Label275 As System.Windows.Forms.Label
    Friend WithEvents TextBox6 As System.Windows.Forms.TextBox
    Friend WithEvents Label276 As System.Windows.Forms.Label
    Friend WithEvents Label277 As System.Windows.Forms.Label
    Friend WithEvents Label278 As System.Windows.Forms.Label
    Friend WithEvents TextBox7 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox8 As System.Windows.Forms.TextBox
    Friend WithEvents gbFPWelds As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBox4 As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents Label279 As System.Windows.Forms.Label
    Friend WithEvents Label280 As System.Windows.Forms.Label
    Friend WithEvents Label281 As System.Windows.Forms.Label
    Friend WithEvents Label282 As System.Windows.Forms.Label
    Friend WithEvents Label283 As System.Windows.Forms.Label
    Friend WithEvents Label284 As System.Windows.Forms.Label
    Friend WithEvents TextBox9 As System.Windows.Forms.TextBox
    Friend WithEvents Label285 As System.Windows.Forms.Label
    Friend WithEvents Label286 As System.Windows.Forms.Label
    Friend WithEvents Label287 As System.Windows.Forms.Label
    Friend WithEvents TextBox10 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox11 As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox8 As System.Windows.Forms.GroupBox
    Friend WithEvents Label288 As System.Windows.Forms.Label
    Friend WithEvents Label289 As System.Windows.Forms.Label
    Friend WithEvents Label290 As System.Windows.Forms.Label
    Friend WithEvents Label291 As System.Windows.Forms.Label
    Friend WithEvents Label292 As System.Windows.Forms.Label
    Friend WithEvents Label293 As System.Windows.Forms.Label
    Friend WithEvents TextBox12 As System.Windows.Forms.TextBox
    Friend WithEvents Label294 As System.Windows.Forms.Label
    Friend WithEvents Label295 As System.Windows.Forms.Label
    Friend WithEvents Label296 As System.Windows.Forms.Label
    Friend WithEvents TextBox13 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox14 As System.Windows.Forms.TextBox
    Friend WithEvents CheckBox5 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox6 As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox9 As System.Windows.Forms.GroupBox
    Friend WithEvents Label297 As System.Windows.Forms.Label
    Friend WithEvents Label298 As System.Windows.Forms.Label
    Friend WithEvents Label299 As System.Windows.Forms.Label
    Friend WithEvents Label300 As System.Windows.Forms.Label
    Friend WithEvents Label301 As System.Windows.Forms.Label
    Friend WithEvents Label302 As System.Windows.Forms.Label
    Friend WithEvents TextBox15 As System.Windows.Forms.TextBox
    Friend WithEvents Label303 As System.Windows.Forms.Label
    Friend WithEvents Label304 As System.Windows.Forms.Label
    Friend WithEvents Label305 As System.Windows.Forms.Label
    Friend WithEvents TextBox16 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox17 As System.Windows.Forms.TextBox
    Friend WithEvents cbOFPLSWelds As System.Windows.Forms.CheckBox
    Friend WithEvents ComboBox5 As System.Windows.Forms.ComboBox
    Friend WithEvents GroupBox10 As System.Windows.Forms.GroupBox
    Friend WithEvents Label306 As System.Windows.Forms.Label
    Friend WithEvents Label307 As System.Windows.Forms.Label
    Friend WithEvents Label308 As System.Windows.Forms.Label
    Friend WithEvents TextBox18 As System.Windows.Forms.TextBox
    Friend WithEvents Label309 As System.Windows.Forms.Label
    Friend WithEvents Label310 As System.Windows.Forms.Label
    Friend WithEvents TextBox19 As System.Windows.Forms.TextBox
    Friend WithEvents Label311 As System.Windows.Forms.Label
    Friend WithEvents Label312 As System.Windows.Forms.Label
    Friend WithEvents ComboBox6 As System.Windows.Forms.ComboBox
    Friend WithEvents GroupBox11 As System.Windows.Forms.GroupBox
    Friend WithEvents Label313 As System.Windows.Forms.Label
    Friend WithEvents Label314 As System.Windows.Forms.Label
    Friend WithEvents Label315 As System.Windows.Forms.Label
    Friend WithEvents Label316 As System.Windows.Forms.Label
    Friend WithEvents Label317 As System.Windows.Forms.Label
    Friend WithEvents Label318 As System.Windows.Forms.Label
    Friend WithEvents Label319 As System.Windows.Forms.Label
    Friend WithEvents Label320 As System.Windows.Forms.Label
    Friend WithEvents Label321 As System.Windows.Forms.Label
    Friend WithEvents TextBox20 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox21 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox22 As System.Windows.Forms.TextBox
    Friend WithEvents Label322 As System.Windows.Forms.Label
    Friend WithEvents tabConcrete As System.Windows.Forms.TabPage
    Friend WithEvents txtPedestalDepth As System.Windows.Forms.TextBox
    Friend WithEvents txtPedestalWidth As System.Windows.Forms.TextBox
    Friend WithEvents txtGroutThick As System.Windows.Forms.TextBox
    Friend WithEvents Label62 As System.Windows.Forms.Label
    Friend WithEvents Label60 As System.Windows.Forms.Label
    Friend WithEvents Label57 As System.Windows.Forms.Label
    Friend WithEvents Label61 As System.Windows.Forms.Label
    Friend WithEvents Label59 As System.Windows.Forms.Label
    Friend WithEvents Label58 As System.Windows.Forms.Label
    Friend WithEvents cmbConcGrade As System.Windows.Forms.ComboBox
    Friend WithEvents Label55 As System.Windows.Forms.Label
    Friend WithEvents Label56 As System.Windows.Forms.Label
    Friend WithEvents tabReport As System.Windows.Forms.TabPage
    Friend WithEvents wbDataDisplay As System.Windows.Forms.WebBrowser
    Friend WithEvents gbSectionMaterialProperties As System.Windows.Forms.GroupBox
    Friend WithEvents txtFrictionCoeff As System.Windows.Forms.TextBox
    Friend WithEvents txtBasePlateThick As System.Windows.Forms.TextBox
    Friend WithEvents cmbMatGradeBasePlate As System.Windows.Forms.ComboBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents gbDesignForces As System.Windows.Forms.GroupBox
    Friend WithEvents txtFvEd As System.Windows.Forms.TextBox
    Friend WithEvents txtFcEd As System.Windows.Forms.TextBox
    Friend WithEvents txtFtEd As System.Windows.Forms.TextBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents ComboBox2 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents Label229 As System.Windows.Forms.Label
    Friend WithEvents Label199 As System.Windows.Forms.Label
    Friend WithEvents btnUnitConversionTest As System.Windows.Forms.Button
End Class
