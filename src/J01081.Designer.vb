Partial Class J01081
    Inherits System.Windows.Forms.Form

    'Примечание: следующая процедура является обязательной для конструктора форм Windows Forms
    'Для ее изменения используйте конструктор форм Windows Form.  
    'Не изменяйте ее в редакторе исходного кода.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.lblTin = New System.Windows.Forms.Label
        Me.Button3 = New System.Windows.Forms.Button
        Me.Button4 = New System.Windows.Forms.Button
        Me.LabelInfo = New System.Windows.Forms.Label
        Me.Button2 = New System.Windows.Forms.Button
        Me.Button1 = New System.Windows.Forms.Button
        Me.chk1 = New System.Windows.Forms.CheckBox
        Me.chk2 = New System.Windows.Forms.CheckBox
        Me.chk3 = New System.Windows.Forms.CheckBox
        Me.chk4 = New System.Windows.Forms.CheckBox
        Me.chk5 = New System.Windows.Forms.CheckBox
        Me.Label34 = New System.Windows.Forms.Label
        Me.StatusStrip = New System.Windows.Forms.StatusStrip
        Me.lblError = New System.Windows.Forms.ToolStripStatusLabel
        Me.cmbTYP = New System.Windows.Forms.ComboBox
        Me.chkLIQ = New System.Windows.Forms.CheckBox
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.R026G3 = New System.Windows.Forms.TextBox
        Me.Label27 = New System.Windows.Forms.Label
        Me.R025G3 = New System.Windows.Forms.TextBox
        Me.Label26 = New System.Windows.Forms.Label
        Me.R024G3 = New System.Windows.Forms.TextBox
        Me.Label25 = New System.Windows.Forms.Label
        Me.R023G3 = New System.Windows.Forms.TextBox
        Me.Label24 = New System.Windows.Forms.Label
        Me.R022G3 = New System.Windows.Forms.TextBox
        Me.Label23 = New System.Windows.Forms.Label
        Me.R021G3 = New System.Windows.Forms.TextBox
        Me.Label22 = New System.Windows.Forms.Label
        Me.R020G3 = New System.Windows.Forms.TextBox
        Me.Label21 = New System.Windows.Forms.Label
        Me.R019G3 = New System.Windows.Forms.TextBox
        Me.Label20 = New System.Windows.Forms.Label
        Me.R018G3 = New System.Windows.Forms.TextBox
        Me.Label19 = New System.Windows.Forms.Label
        Me.R017G3 = New System.Windows.Forms.TextBox
        Me.Label18 = New System.Windows.Forms.Label
        Me.R016G3 = New System.Windows.Forms.TextBox
        Me.Label17 = New System.Windows.Forms.Label
        Me.R015G3 = New System.Windows.Forms.TextBox
        Me.Label16 = New System.Windows.Forms.Label
        Me.R014G3 = New System.Windows.Forms.TextBox
        Me.Label15 = New System.Windows.Forms.Label
        Me.R013G3 = New System.Windows.Forms.TextBox
        Me.Label14 = New System.Windows.Forms.Label
        Me.R012G3 = New System.Windows.Forms.TextBox
        Me.Label13 = New System.Windows.Forms.Label
        Me.R011G3 = New System.Windows.Forms.TextBox
        Me.Label12 = New System.Windows.Forms.Label
        Me.R010G3 = New System.Windows.Forms.TextBox
        Me.Label11 = New System.Windows.Forms.Label
        Me.R009G3 = New System.Windows.Forms.TextBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.R008G3 = New System.Windows.Forms.TextBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.R0071G3 = New System.Windows.Forms.TextBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.R007G3 = New System.Windows.Forms.TextBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.R006G3 = New System.Windows.Forms.TextBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.R005G3 = New System.Windows.Forms.TextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.R004G3 = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.R003G3 = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.R002G3 = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.R001G3 = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.R003G3_d1 = New System.Windows.Forms.TextBox
        Me.Label135 = New System.Windows.Forms.Label
        Me.R002G3_d1 = New System.Windows.Forms.TextBox
        Me.Label132 = New System.Windows.Forms.Label
        Me.R001G3_d1 = New System.Windows.Forms.TextBox
        Me.Label133 = New System.Windows.Forms.Label
        Me.R04215G3 = New System.Windows.Forms.TextBox
        Me.Label131 = New System.Windows.Forms.Label
        Me.R04214G3 = New System.Windows.Forms.TextBox
        Me.Label129 = New System.Windows.Forms.Label
        Me.R04118G3 = New System.Windows.Forms.TextBox
        Me.Label130 = New System.Windows.Forms.Label
        Me.R04213G3 = New System.Windows.Forms.TextBox
        Me.Label127 = New System.Windows.Forms.Label
        Me.R04117G3 = New System.Windows.Forms.TextBox
        Me.Label128 = New System.Windows.Forms.Label
        Me.R04212G3 = New System.Windows.Forms.TextBox
        Me.Label126 = New System.Windows.Forms.Label
        Me.R04211G3 = New System.Windows.Forms.TextBox
        Me.Label124 = New System.Windows.Forms.Label
        Me.R04116G3 = New System.Windows.Forms.TextBox
        Me.Label125 = New System.Windows.Forms.Label
        Me.R04210G3 = New System.Windows.Forms.TextBox
        Me.Label122 = New System.Windows.Forms.Label
        Me.R04115G3 = New System.Windows.Forms.TextBox
        Me.Label123 = New System.Windows.Forms.Label
        Me.R0429G3 = New System.Windows.Forms.TextBox
        Me.Label120 = New System.Windows.Forms.Label
        Me.R04114G3 = New System.Windows.Forms.TextBox
        Me.Label121 = New System.Windows.Forms.Label
        Me.R0428G3 = New System.Windows.Forms.TextBox
        Me.Label118 = New System.Windows.Forms.Label
        Me.R04113G3 = New System.Windows.Forms.TextBox
        Me.Label119 = New System.Windows.Forms.Label
        Me.R0427G3 = New System.Windows.Forms.TextBox
        Me.Label116 = New System.Windows.Forms.Label
        Me.R04112G3 = New System.Windows.Forms.TextBox
        Me.Label117 = New System.Windows.Forms.Label
        Me.R04111G3 = New System.Windows.Forms.TextBox
        Me.Label115 = New System.Windows.Forms.Label
        Me.R04110G3 = New System.Windows.Forms.TextBox
        Me.Label114 = New System.Windows.Forms.Label
        Me.Label112 = New System.Windows.Forms.Label
        Me.R0419G3 = New System.Windows.Forms.TextBox
        Me.Label113 = New System.Windows.Forms.Label
        Me.Label110 = New System.Windows.Forms.Label
        Me.R0418G3 = New System.Windows.Forms.TextBox
        Me.Label111 = New System.Windows.Forms.Label
        Me.R0426G3 = New System.Windows.Forms.TextBox
        Me.Label105 = New System.Windows.Forms.Label
        Me.R0417G3 = New System.Windows.Forms.TextBox
        Me.Label109 = New System.Windows.Forms.Label
        Me.Label106 = New System.Windows.Forms.Label
        Me.R0425G3 = New System.Windows.Forms.TextBox
        Me.Label107 = New System.Windows.Forms.Label
        Me.R0416G3 = New System.Windows.Forms.TextBox
        Me.Label108 = New System.Windows.Forms.Label
        Me.Label103 = New System.Windows.Forms.Label
        Me.R0424G3 = New System.Windows.Forms.TextBox
        Me.Label104 = New System.Windows.Forms.Label
        Me.R0415G3 = New System.Windows.Forms.TextBox
        Me.Label101 = New System.Windows.Forms.Label
        Me.R0414G3 = New System.Windows.Forms.TextBox
        Me.Label102 = New System.Windows.Forms.Label
        Me.Label98 = New System.Windows.Forms.Label
        Me.R0423G3 = New System.Windows.Forms.TextBox
        Me.Label99 = New System.Windows.Forms.Label
        Me.R0413G3 = New System.Windows.Forms.TextBox
        Me.Label100 = New System.Windows.Forms.Label
        Me.R0422G3 = New System.Windows.Forms.TextBox
        Me.Label96 = New System.Windows.Forms.Label
        Me.R0412G3 = New System.Windows.Forms.TextBox
        Me.Label97 = New System.Windows.Forms.Label
        Me.Label95 = New System.Windows.Forms.Label
        Me.Label92 = New System.Windows.Forms.Label
        Me.R0421G3 = New System.Windows.Forms.TextBox
        Me.Label93 = New System.Windows.Forms.Label
        Me.R0411G3 = New System.Windows.Forms.TextBox
        Me.Label94 = New System.Windows.Forms.Label
        Me.R0319G3 = New System.Windows.Forms.TextBox
        Me.Label91 = New System.Windows.Forms.Label
        Me.R0318G3 = New System.Windows.Forms.TextBox
        Me.Label90 = New System.Windows.Forms.Label
        Me.R0317G3 = New System.Windows.Forms.TextBox
        Me.Label89 = New System.Windows.Forms.Label
        Me.R0316G3 = New System.Windows.Forms.TextBox
        Me.Label88 = New System.Windows.Forms.Label
        Me.R0315G3 = New System.Windows.Forms.TextBox
        Me.Label87 = New System.Windows.Forms.Label
        Me.R0314G3 = New System.Windows.Forms.TextBox
        Me.Label86 = New System.Windows.Forms.Label
        Me.R0313G3 = New System.Windows.Forms.TextBox
        Me.Label85 = New System.Windows.Forms.Label
        Me.R0312G3 = New System.Windows.Forms.TextBox
        Me.Label84 = New System.Windows.Forms.Label
        Me.R0325G3 = New System.Windows.Forms.TextBox
        Me.Label83 = New System.Windows.Forms.Label
        Me.R0324G3 = New System.Windows.Forms.TextBox
        Me.Label82 = New System.Windows.Forms.Label
        Me.R0323G3 = New System.Windows.Forms.TextBox
        Me.Label81 = New System.Windows.Forms.Label
        Me.R0322G3 = New System.Windows.Forms.TextBox
        Me.Label80 = New System.Windows.Forms.Label
        Me.Label78 = New System.Windows.Forms.Label
        Me.R0321G3 = New System.Windows.Forms.TextBox
        Me.Label77 = New System.Windows.Forms.Label
        Me.R0311G3 = New System.Windows.Forms.TextBox
        Me.Label79 = New System.Windows.Forms.Label
        Me.R0227G3 = New System.Windows.Forms.TextBox
        Me.Label76 = New System.Windows.Forms.Label
        Me.R0226G3 = New System.Windows.Forms.TextBox
        Me.Label75 = New System.Windows.Forms.Label
        Me.R0215G3 = New System.Windows.Forms.TextBox
        Me.Label51 = New System.Windows.Forms.Label
        Me.R0225G3 = New System.Windows.Forms.TextBox
        Me.Label47 = New System.Windows.Forms.Label
        Me.R0224G3 = New System.Windows.Forms.TextBox
        Me.Label48 = New System.Windows.Forms.Label
        Me.Label49 = New System.Windows.Forms.Label
        Me.R0214G3 = New System.Windows.Forms.TextBox
        Me.Label50 = New System.Windows.Forms.Label
        Me.R0213G3 = New System.Windows.Forms.TextBox
        Me.Label40 = New System.Windows.Forms.Label
        Me.Label46 = New System.Windows.Forms.Label
        Me.R0223G3 = New System.Windows.Forms.TextBox
        Me.Label44 = New System.Windows.Forms.Label
        Me.R0212G3 = New System.Windows.Forms.TextBox
        Me.Label45 = New System.Windows.Forms.Label
        Me.R0222G3 = New System.Windows.Forms.TextBox
        Me.Label38 = New System.Windows.Forms.Label
        Me.R0221G3 = New System.Windows.Forms.TextBox
        Me.Label41 = New System.Windows.Forms.Label
        Me.Label42 = New System.Windows.Forms.Label
        Me.R0211G3 = New System.Windows.Forms.TextBox
        Me.Label43 = New System.Windows.Forms.Label
        Me.Label39 = New System.Windows.Forms.Label
        Me.R0123G3 = New System.Windows.Forms.TextBox
        Me.Label36 = New System.Windows.Forms.Label
        Me.R0113G3 = New System.Windows.Forms.TextBox
        Me.Label37 = New System.Windows.Forms.Label
        Me.R0122G3 = New System.Windows.Forms.TextBox
        Me.Label33 = New System.Windows.Forms.Label
        Me.R0112G3 = New System.Windows.Forms.TextBox
        Me.Label35 = New System.Windows.Forms.Label
        Me.R0121G3 = New System.Windows.Forms.TextBox
        Me.Label32 = New System.Windows.Forms.Label
        Me.Label31 = New System.Windows.Forms.Label
        Me.Label30 = New System.Windows.Forms.Label
        Me.Label29 = New System.Windows.Forms.Label
        Me.R0111G3 = New System.Windows.Forms.TextBox
        Me.Label28 = New System.Windows.Forms.Label
        Me.Label134 = New System.Windows.Forms.Label
        Me.Label136 = New System.Windows.Forms.Label
        Me.TabPage3 = New System.Windows.Forms.TabPage
        Me.T2RXXXXG4S_3 = New System.Windows.Forms.TextBox
        Me.T2RXXXXG6_3 = New System.Windows.Forms.TextBox
        Me.T2RXXXXG5S_3 = New System.Windows.Forms.TextBox
        Me.TextBox51 = New System.Windows.Forms.TextBox
        Me.T2RXXXXG3S_3 = New System.Windows.Forms.TextBox
        Me.T2RXXXXG2S_3 = New System.Windows.Forms.TextBox
        Me.T2RXXXXG4S_2 = New System.Windows.Forms.TextBox
        Me.T2RXXXXG6_2 = New System.Windows.Forms.TextBox
        Me.T2RXXXXG5S_2 = New System.Windows.Forms.TextBox
        Me.TextBox45 = New System.Windows.Forms.TextBox
        Me.T2RXXXXG3S_2 = New System.Windows.Forms.TextBox
        Me.T2RXXXXG2S_2 = New System.Windows.Forms.TextBox
        Me.T2RXXXXG4S_1 = New System.Windows.Forms.TextBox
        Me.T2RXXXXG6_1 = New System.Windows.Forms.TextBox
        Me.T2RXXXXG5S_1 = New System.Windows.Forms.TextBox
        Me.TextBox39 = New System.Windows.Forms.TextBox
        Me.T2RXXXXG3S_1 = New System.Windows.Forms.TextBox
        Me.T2RXXXXG2S_1 = New System.Windows.Forms.TextBox
        Me.TextBox33 = New System.Windows.Forms.TextBox
        Me.TextBox34 = New System.Windows.Forms.TextBox
        Me.TextBox35 = New System.Windows.Forms.TextBox
        Me.TextBox14 = New System.Windows.Forms.TextBox
        Me.TextBox15 = New System.Windows.Forms.TextBox
        Me.TextBox16 = New System.Windows.Forms.TextBox
        Me.Label148 = New System.Windows.Forms.Label
        Me.R005G3_d2 = New System.Windows.Forms.TextBox
        Me.Label147 = New System.Windows.Forms.Label
        Me.T1RXXXXG1_1 = New System.Windows.Forms.TextBox
        Me.T1RXXXXG1_3 = New System.Windows.Forms.TextBox
        Me.T1RXXXXG1_2 = New System.Windows.Forms.TextBox
        Me.Label146 = New System.Windows.Forms.Label
        Me.T1RXXXXG4_1 = New System.Windows.Forms.TextBox
        Me.T1RXXXXG4_3 = New System.Windows.Forms.TextBox
        Me.T1RXXXXG4_2 = New System.Windows.Forms.TextBox
        Me.Label142 = New System.Windows.Forms.Label
        Me.T1RXXXXG3_1 = New System.Windows.Forms.TextBox
        Me.T1RXXXXG3_3 = New System.Windows.Forms.TextBox
        Me.T1RXXXXG3_2 = New System.Windows.Forms.TextBox
        Me.Label141 = New System.Windows.Forms.Label
        Me.Label145 = New System.Windows.Forms.Label
        Me.Label144 = New System.Windows.Forms.Label
        Me.Label143 = New System.Windows.Forms.Label
        Me.Label140 = New System.Windows.Forms.Label
        Me.T1RXXXXG2_1 = New System.Windows.Forms.TextBox
        Me.Label139 = New System.Windows.Forms.Label
        Me.T1RXXXXG2_3 = New System.Windows.Forms.TextBox
        Me.T1RXXXXG2_2 = New System.Windows.Forms.TextBox
        Me.Label138 = New System.Windows.Forms.Label
        Me.Label137 = New System.Windows.Forms.Label
        Me.TabPage4 = New System.Windows.Forms.TabPage
        Me.R0166G3 = New System.Windows.Forms.TextBox
        Me.Label158 = New System.Windows.Forms.Label
        Me.R0165G3 = New System.Windows.Forms.TextBox
        Me.Label157 = New System.Windows.Forms.Label
        Me.R01642G3 = New System.Windows.Forms.TextBox
        Me.Label156 = New System.Windows.Forms.Label
        Me.R01641G3 = New System.Windows.Forms.TextBox
        Me.Label155 = New System.Windows.Forms.Label
        Me.R0164G3 = New System.Windows.Forms.TextBox
        Me.Label154 = New System.Windows.Forms.Label
        Me.R0163G3 = New System.Windows.Forms.TextBox
        Me.Label153 = New System.Windows.Forms.Label
        Me.R0162G3 = New System.Windows.Forms.TextBox
        Me.Label152 = New System.Windows.Forms.Label
        Me.R0161G3 = New System.Windows.Forms.TextBox
        Me.Label151 = New System.Windows.Forms.Label
        Me.R016G3_d3 = New System.Windows.Forms.TextBox
        Me.Label149 = New System.Windows.Forms.Label
        Me.Label150 = New System.Windows.Forms.Label
        Me.Label159 = New System.Windows.Forms.Label
        Me.Label160 = New System.Windows.Forms.Label
        Me.Label161 = New System.Windows.Forms.Label
        Me.Label162 = New System.Windows.Forms.Label
        Me.Label163 = New System.Windows.Forms.Label
        Me.Label164 = New System.Windows.Forms.Label
        Me.Label165 = New System.Windows.Forms.Label
        Me.Label166 = New System.Windows.Forms.Label
        Me.Label167 = New System.Windows.Forms.Label
        Me.TabPage5 = New System.Windows.Forms.TabPage
        Me.Label168 = New System.Windows.Forms.Label
        Me.TabPage6 = New System.Windows.Forms.TabPage
        Me.Label169 = New System.Windows.Forms.Label
        Me.TabPage7 = New System.Windows.Forms.TabPage
        Me.R00121G3 = New System.Windows.Forms.TextBox
        Me.TextBox152 = New System.Windows.Forms.TextBox
        Me.TextBox153 = New System.Windows.Forms.TextBox
        Me.R0207G4 = New System.Windows.Forms.TextBox
        Me.R0207G3 = New System.Windows.Forms.TextBox
        Me.R0207G5 = New System.Windows.Forms.TextBox
        Me.TextBox157 = New System.Windows.Forms.TextBox
        Me.TextBox158 = New System.Windows.Forms.TextBox
        Me.R0206G4 = New System.Windows.Forms.TextBox
        Me.R0206G3 = New System.Windows.Forms.TextBox
        Me.R0206G5 = New System.Windows.Forms.TextBox
        Me.R0206G2 = New System.Windows.Forms.TextBox
        Me.TextBox143 = New System.Windows.Forms.TextBox
        Me.R0205G4 = New System.Windows.Forms.TextBox
        Me.R0205G3 = New System.Windows.Forms.TextBox
        Me.R0205G5 = New System.Windows.Forms.TextBox
        Me.R0205G2 = New System.Windows.Forms.TextBox
        Me.TextBox148 = New System.Windows.Forms.TextBox
        Me.R0204G4 = New System.Windows.Forms.TextBox
        Me.R0204G3 = New System.Windows.Forms.TextBox
        Me.R0204G5 = New System.Windows.Forms.TextBox
        Me.R0204G2 = New System.Windows.Forms.TextBox
        Me.TextBox133 = New System.Windows.Forms.TextBox
        Me.R0203G4 = New System.Windows.Forms.TextBox
        Me.R0203G3 = New System.Windows.Forms.TextBox
        Me.R0203G5 = New System.Windows.Forms.TextBox
        Me.R0203G2 = New System.Windows.Forms.TextBox
        Me.TextBox138 = New System.Windows.Forms.TextBox
        Me.R0202G4 = New System.Windows.Forms.TextBox
        Me.R0202G3 = New System.Windows.Forms.TextBox
        Me.R0202G5 = New System.Windows.Forms.TextBox
        Me.R0202G2 = New System.Windows.Forms.TextBox
        Me.TextBox122 = New System.Windows.Forms.TextBox
        Me.R0201G4 = New System.Windows.Forms.TextBox
        Me.R0201G3 = New System.Windows.Forms.TextBox
        Me.R0201G5 = New System.Windows.Forms.TextBox
        Me.R0201G2 = New System.Windows.Forms.TextBox
        Me.TextBox127 = New System.Windows.Forms.TextBox
        Me.TextBox128 = New System.Windows.Forms.TextBox
        Me.R0117G4 = New System.Windows.Forms.TextBox
        Me.R0117G3 = New System.Windows.Forms.TextBox
        Me.R0117G5 = New System.Windows.Forms.TextBox
        Me.TextBox11 = New System.Windows.Forms.TextBox
        Me.TextBox112 = New System.Windows.Forms.TextBox
        Me.R0116G4 = New System.Windows.Forms.TextBox
        Me.R0116G3 = New System.Windows.Forms.TextBox
        Me.R0116G5 = New System.Windows.Forms.TextBox
        Me.TextBox116 = New System.Windows.Forms.TextBox
        Me.TextBox117 = New System.Windows.Forms.TextBox
        Me.R0115G4 = New System.Windows.Forms.TextBox
        Me.R0115G3 = New System.Windows.Forms.TextBox
        Me.R0115G5 = New System.Windows.Forms.TextBox
        Me.TextBox90 = New System.Windows.Forms.TextBox
        Me.TextBox91 = New System.Windows.Forms.TextBox
        Me.R0114G4 = New System.Windows.Forms.TextBox
        Me.R0114G3 = New System.Windows.Forms.TextBox
        Me.R0114G5 = New System.Windows.Forms.TextBox
        Me.TextBox95 = New System.Windows.Forms.TextBox
        Me.TextBox96 = New System.Windows.Forms.TextBox
        Me.R0113G4 = New System.Windows.Forms.TextBox
        Me.R0113G3_d3 = New System.Windows.Forms.TextBox
        Me.R0113G5 = New System.Windows.Forms.TextBox
        Me.TextBox100 = New System.Windows.Forms.TextBox
        Me.TextBox101 = New System.Windows.Forms.TextBox
        Me.R0112G4 = New System.Windows.Forms.TextBox
        Me.R0112G3_d3 = New System.Windows.Forms.TextBox
        Me.R0112G5 = New System.Windows.Forms.TextBox
        Me.TextBox105 = New System.Windows.Forms.TextBox
        Me.TextBox106 = New System.Windows.Forms.TextBox
        Me.R0111G4 = New System.Windows.Forms.TextBox
        Me.R0111G3_d3 = New System.Windows.Forms.TextBox
        Me.R0111G5 = New System.Windows.Forms.TextBox
        Me.TextBox110 = New System.Windows.Forms.TextBox
        Me.TextBox111 = New System.Windows.Forms.TextBox
        Me.R0110G4 = New System.Windows.Forms.TextBox
        Me.R0110G3 = New System.Windows.Forms.TextBox
        Me.R0110G5 = New System.Windows.Forms.TextBox
        Me.TextBox65 = New System.Windows.Forms.TextBox
        Me.TextBox66 = New System.Windows.Forms.TextBox
        Me.R0109G4 = New System.Windows.Forms.TextBox
        Me.R0109G3 = New System.Windows.Forms.TextBox
        Me.R0109G5 = New System.Windows.Forms.TextBox
        Me.TextBox70 = New System.Windows.Forms.TextBox
        Me.TextBox71 = New System.Windows.Forms.TextBox
        Me.R0108G4 = New System.Windows.Forms.TextBox
        Me.R0108G3 = New System.Windows.Forms.TextBox
        Me.R0108G5 = New System.Windows.Forms.TextBox
        Me.TextBox75 = New System.Windows.Forms.TextBox
        Me.TextBox76 = New System.Windows.Forms.TextBox
        Me.R0107G4 = New System.Windows.Forms.TextBox
        Me.R0107G3 = New System.Windows.Forms.TextBox
        Me.R0107G5 = New System.Windows.Forms.TextBox
        Me.TextBox80 = New System.Windows.Forms.TextBox
        Me.TextBox81 = New System.Windows.Forms.TextBox
        Me.R0106G4 = New System.Windows.Forms.TextBox
        Me.R0106G3 = New System.Windows.Forms.TextBox
        Me.R0106G5 = New System.Windows.Forms.TextBox
        Me.TextBox85 = New System.Windows.Forms.TextBox
        Me.TextBox86 = New System.Windows.Forms.TextBox
        Me.R0105G4 = New System.Windows.Forms.TextBox
        Me.R0105G3 = New System.Windows.Forms.TextBox
        Me.R0105G5 = New System.Windows.Forms.TextBox
        Me.TextBox60 = New System.Windows.Forms.TextBox
        Me.TextBox61 = New System.Windows.Forms.TextBox
        Me.R0104G4 = New System.Windows.Forms.TextBox
        Me.R0104G3 = New System.Windows.Forms.TextBox
        Me.R0104G5 = New System.Windows.Forms.TextBox
        Me.TextBox55 = New System.Windows.Forms.TextBox
        Me.TextBox56 = New System.Windows.Forms.TextBox
        Me.R0103G4 = New System.Windows.Forms.TextBox
        Me.R0103G3 = New System.Windows.Forms.TextBox
        Me.R0103G5 = New System.Windows.Forms.TextBox
        Me.TextBox49 = New System.Windows.Forms.TextBox
        Me.TextBox50 = New System.Windows.Forms.TextBox
        Me.R0102G4 = New System.Windows.Forms.TextBox
        Me.R0102G3 = New System.Windows.Forms.TextBox
        Me.R0102G5 = New System.Windows.Forms.TextBox
        Me.TextBox43 = New System.Windows.Forms.TextBox
        Me.TextBox44 = New System.Windows.Forms.TextBox
        Me.R0101G4 = New System.Windows.Forms.TextBox
        Me.R0101G3 = New System.Windows.Forms.TextBox
        Me.R0101G5 = New System.Windows.Forms.TextBox
        Me.TextBox37 = New System.Windows.Forms.TextBox
        Me.TextBox38 = New System.Windows.Forms.TextBox
        Me.TextBox9 = New System.Windows.Forms.TextBox
        Me.TextBox6 = New System.Windows.Forms.TextBox
        Me.TextBox5 = New System.Windows.Forms.TextBox
        Me.TextBox4 = New System.Windows.Forms.TextBox
        Me.TextBox3 = New System.Windows.Forms.TextBox
        Me.TextBox2 = New System.Windows.Forms.TextBox
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.Label172 = New System.Windows.Forms.Label
        Me.TabPage8 = New System.Windows.Forms.TabPage
        Me.Label170 = New System.Windows.Forms.Label
        Me.TabPage9 = New System.Windows.Forms.TabPage
        Me.Label171 = New System.Windows.Forms.Label
        Me.TextBox17 = New System.Windows.Forms.TextBox
        Me.Label52 = New System.Windows.Forms.Label
        Me.TextBox18 = New System.Windows.Forms.TextBox
        Me.Label53 = New System.Windows.Forms.Label
        Me.TextBox19 = New System.Windows.Forms.TextBox
        Me.Label54 = New System.Windows.Forms.Label
        Me.Label55 = New System.Windows.Forms.Label
        Me.TextBox20 = New System.Windows.Forms.TextBox
        Me.Label56 = New System.Windows.Forms.Label
        Me.TextBox21 = New System.Windows.Forms.TextBox
        Me.Label57 = New System.Windows.Forms.Label
        Me.Label58 = New System.Windows.Forms.Label
        Me.TextBox22 = New System.Windows.Forms.TextBox
        Me.Label59 = New System.Windows.Forms.Label
        Me.TextBox23 = New System.Windows.Forms.TextBox
        Me.Label60 = New System.Windows.Forms.Label
        Me.TextBox24 = New System.Windows.Forms.TextBox
        Me.Label61 = New System.Windows.Forms.Label
        Me.TextBox25 = New System.Windows.Forms.TextBox
        Me.Label62 = New System.Windows.Forms.Label
        Me.Label63 = New System.Windows.Forms.Label
        Me.TextBox26 = New System.Windows.Forms.TextBox
        Me.Label64 = New System.Windows.Forms.Label
        Me.Label65 = New System.Windows.Forms.Label
        Me.TextBox27 = New System.Windows.Forms.TextBox
        Me.Label66 = New System.Windows.Forms.Label
        Me.TextBox28 = New System.Windows.Forms.TextBox
        Me.Label67 = New System.Windows.Forms.Label
        Me.TextBox29 = New System.Windows.Forms.TextBox
        Me.Label68 = New System.Windows.Forms.Label
        Me.TextBox30 = New System.Windows.Forms.TextBox
        Me.Label69 = New System.Windows.Forms.Label
        Me.TextBox31 = New System.Windows.Forms.TextBox
        Me.Label70 = New System.Windows.Forms.Label
        Me.Label71 = New System.Windows.Forms.Label
        Me.Label72 = New System.Windows.Forms.Label
        Me.Label73 = New System.Windows.Forms.Label
        Me.TextBox32 = New System.Windows.Forms.TextBox
        Me.Label74 = New System.Windows.Forms.Label
        Me.StatusStrip.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        Me.TabPage5.SuspendLayout()
        Me.TabPage6.SuspendLayout()
        Me.TabPage7.SuspendLayout()
        Me.TabPage8.SuspendLayout()
        Me.TabPage9.SuspendLayout()
        Me.SuspendLayout()
        '
        'lblTin
        '
        Me.lblTin.AutoSize = True
        Me.lblTin.Font = New System.Drawing.Font("Courier New", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTin.Location = New System.Drawing.Point(12, 3)
        Me.lblTin.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblTin.Name = "lblTin"
        Me.lblTin.Size = New System.Drawing.Size(109, 19)
        Me.lblTin.TabIndex = 2
        Me.lblTin.Text = "TIN - NAME"
        '
        'Button3
        '
        Me.Button3.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Button3.Location = New System.Drawing.Point(544, 445)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(120, 26)
        Me.Button3.TabIndex = 7
        Me.Button3.TabStop = False
        Me.Button3.Text = "Друк"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Button4.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Button4.Location = New System.Drawing.Point(670, 445)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(120, 26)
        Me.Button4.TabIndex = 8
        Me.Button4.TabStop = False
        Me.Button4.Text = "Вихід"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'LabelInfo
        '
        Me.LabelInfo.AutoSize = True
        Me.LabelInfo.Font = New System.Drawing.Font("Courier New", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.LabelInfo.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LabelInfo.Location = New System.Drawing.Point(4, 255)
        Me.LabelInfo.Name = "LabelInfo"
        Me.LabelInfo.Size = New System.Drawing.Size(0, 18)
        Me.LabelInfo.TabIndex = 42
        '
        'Button2
        '
        Me.Button2.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Button2.Location = New System.Drawing.Point(419, 445)
        Me.Button2.Margin = New System.Windows.Forms.Padding(2)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(120, 26)
        Me.Button2.TabIndex = 54
        Me.Button2.TabStop = False
        Me.Button2.Text = "Сформувати файл"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Button1.Location = New System.Drawing.Point(295, 445)
        Me.Button1.Margin = New System.Windows.Forms.Padding(2)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(120, 26)
        Me.Button1.TabIndex = 55
        Me.Button1.TabStop = False
        Me.Button1.Text = "Зберегти"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'chk1
        '
        Me.chk1.AutoSize = True
        Me.chk1.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.chk1.Location = New System.Drawing.Point(10, 420)
        Me.chk1.Name = "chk1"
        Me.chk1.Size = New System.Drawing.Size(68, 19)
        Me.chk1.TabIndex = 57
        Me.chk1.TabStop = False
        Me.chk1.Text = "Баланс"
        Me.chk1.UseVisualStyleBackColor = True
        '
        'chk2
        '
        Me.chk2.AutoSize = True
        Me.chk2.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.chk2.Location = New System.Drawing.Point(88, 420)
        Me.chk2.Name = "chk2"
        Me.chk2.Size = New System.Drawing.Size(194, 19)
        Me.chk2.TabIndex = 60
        Me.chk2.TabStop = False
        Me.chk2.Text = "Про фінансові результати"
        Me.chk2.UseVisualStyleBackColor = True
        '
        'chk3
        '
        Me.chk3.AutoSize = True
        Me.chk3.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.chk3.Location = New System.Drawing.Point(292, 420)
        Me.chk3.Name = "chk3"
        Me.chk3.Size = New System.Drawing.Size(187, 19)
        Me.chk3.TabIndex = 61
        Me.chk3.TabStop = False
        Me.chk3.Text = "Про рух грошових коштів"
        Me.chk3.UseVisualStyleBackColor = True
        '
        'chk4
        '
        Me.chk4.AutoSize = True
        Me.chk4.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.chk4.Location = New System.Drawing.Point(489, 420)
        Me.chk4.Name = "chk4"
        Me.chk4.Size = New System.Drawing.Size(131, 19)
        Me.chk4.TabIndex = 62
        Me.chk4.TabStop = False
        Me.chk4.Text = "Фінансовий звіт"
        Me.chk4.UseVisualStyleBackColor = True
        '
        'chk5
        '
        Me.chk5.AutoSize = True
        Me.chk5.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.chk5.Location = New System.Drawing.Point(630, 420)
        Me.chk5.Name = "chk5"
        Me.chk5.Size = New System.Drawing.Size(152, 19)
        Me.chk5.TabIndex = 63
        Me.chk5.TabStop = False
        Me.chk5.Text = "Спрощений фін.звіт"
        Me.chk5.UseVisualStyleBackColor = True
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label34.Location = New System.Drawing.Point(4, 24)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(107, 17)
        Me.Label34.TabIndex = 65
        Me.Label34.Text = "Декларація:"
        '
        'StatusStrip
        '
        Me.StatusStrip.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.StatusStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.lblError})
        Me.StatusStrip.Location = New System.Drawing.Point(0, 477)
        Me.StatusStrip.Name = "StatusStrip"
        Me.StatusStrip.Size = New System.Drawing.Size(794, 22)
        Me.StatusStrip.TabIndex = 103
        Me.StatusStrip.Text = "StatusStrip1"
        '
        'lblError
        '
        Me.lblError.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold)
        Me.lblError.ForeColor = System.Drawing.Color.Red
        Me.lblError.Name = "lblError"
        Me.lblError.Size = New System.Drawing.Size(0, 17)
        Me.lblError.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cmbTYP
        '
        Me.cmbTYP.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbTYP.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.cmbTYP.FormattingEnabled = True
        Me.cmbTYP.Items.AddRange(New Object() {"", "банку", "страховика", "суб’єкта букмекерської діяльності та азартних ігор без автоматів", "суб’єкта з випуску та проведення лотерей, гральні автомати", "підприємства громадської організації інвалідів", "постійного представництва нерезидента"})
        Me.cmbTYP.Location = New System.Drawing.Point(117, 20)
        Me.cmbTYP.Name = "cmbTYP"
        Me.cmbTYP.Size = New System.Drawing.Size(521, 24)
        Me.cmbTYP.TabIndex = 104
        '
        'chkLIQ
        '
        Me.chkLIQ.AutoSize = True
        Me.chkLIQ.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.chkLIQ.Location = New System.Drawing.Point(655, 24)
        Me.chkLIQ.Name = "chkLIQ"
        Me.chkLIQ.Size = New System.Drawing.Size(135, 21)
        Me.chkLIQ.TabIndex = 105
        Me.chkLIQ.Text = "Ліквідаційна"
        Me.chkLIQ.UseVisualStyleBackColor = True
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Controls.Add(Me.TabPage4)
        Me.TabControl1.Controls.Add(Me.TabPage5)
        Me.TabControl1.Controls.Add(Me.TabPage6)
        Me.TabControl1.Controls.Add(Me.TabPage7)
        Me.TabControl1.Controls.Add(Me.TabPage8)
        Me.TabControl1.Controls.Add(Me.TabPage9)
        Me.TabControl1.Location = New System.Drawing.Point(5, 50)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(785, 365)
        Me.TabControl1.TabIndex = 106
        '
        'TabPage1
        '
        Me.TabPage1.AutoScroll = True
        Me.TabPage1.AutoScrollMinSize = New System.Drawing.Size(0, 640)
        Me.TabPage1.Controls.Add(Me.R026G3)
        Me.TabPage1.Controls.Add(Me.Label27)
        Me.TabPage1.Controls.Add(Me.R025G3)
        Me.TabPage1.Controls.Add(Me.Label26)
        Me.TabPage1.Controls.Add(Me.R024G3)
        Me.TabPage1.Controls.Add(Me.Label25)
        Me.TabPage1.Controls.Add(Me.R023G3)
        Me.TabPage1.Controls.Add(Me.Label24)
        Me.TabPage1.Controls.Add(Me.R022G3)
        Me.TabPage1.Controls.Add(Me.Label23)
        Me.TabPage1.Controls.Add(Me.R021G3)
        Me.TabPage1.Controls.Add(Me.Label22)
        Me.TabPage1.Controls.Add(Me.R020G3)
        Me.TabPage1.Controls.Add(Me.Label21)
        Me.TabPage1.Controls.Add(Me.R019G3)
        Me.TabPage1.Controls.Add(Me.Label20)
        Me.TabPage1.Controls.Add(Me.R018G3)
        Me.TabPage1.Controls.Add(Me.Label19)
        Me.TabPage1.Controls.Add(Me.R017G3)
        Me.TabPage1.Controls.Add(Me.Label18)
        Me.TabPage1.Controls.Add(Me.R016G3)
        Me.TabPage1.Controls.Add(Me.Label17)
        Me.TabPage1.Controls.Add(Me.R015G3)
        Me.TabPage1.Controls.Add(Me.Label16)
        Me.TabPage1.Controls.Add(Me.R014G3)
        Me.TabPage1.Controls.Add(Me.Label15)
        Me.TabPage1.Controls.Add(Me.R013G3)
        Me.TabPage1.Controls.Add(Me.Label14)
        Me.TabPage1.Controls.Add(Me.R012G3)
        Me.TabPage1.Controls.Add(Me.Label13)
        Me.TabPage1.Controls.Add(Me.R011G3)
        Me.TabPage1.Controls.Add(Me.Label12)
        Me.TabPage1.Controls.Add(Me.R010G3)
        Me.TabPage1.Controls.Add(Me.Label11)
        Me.TabPage1.Controls.Add(Me.R009G3)
        Me.TabPage1.Controls.Add(Me.Label10)
        Me.TabPage1.Controls.Add(Me.R008G3)
        Me.TabPage1.Controls.Add(Me.Label9)
        Me.TabPage1.Controls.Add(Me.R0071G3)
        Me.TabPage1.Controls.Add(Me.Label8)
        Me.TabPage1.Controls.Add(Me.R007G3)
        Me.TabPage1.Controls.Add(Me.Label7)
        Me.TabPage1.Controls.Add(Me.R006G3)
        Me.TabPage1.Controls.Add(Me.Label6)
        Me.TabPage1.Controls.Add(Me.R005G3)
        Me.TabPage1.Controls.Add(Me.Label5)
        Me.TabPage1.Controls.Add(Me.R004G3)
        Me.TabPage1.Controls.Add(Me.Label4)
        Me.TabPage1.Controls.Add(Me.R003G3)
        Me.TabPage1.Controls.Add(Me.Label3)
        Me.TabPage1.Controls.Add(Me.R002G3)
        Me.TabPage1.Controls.Add(Me.Label2)
        Me.TabPage1.Controls.Add(Me.R001G3)
        Me.TabPage1.Controls.Add(Me.Label1)
        Me.TabPage1.Location = New System.Drawing.Point(4, 27)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(777, 334)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Декларація"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'R026G3
        '
        Me.R026G3.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.R026G3.Location = New System.Drawing.Point(671, 600)
        Me.R026G3.Name = "R026G3"
        Me.R026G3.Size = New System.Drawing.Size(80, 23)
        Me.R026G3.TabIndex = 27
        Me.R026G3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label27.Location = New System.Drawing.Point(3, 603)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(672, 17)
        Me.Label27.TabIndex = 106
        Me.Label27.Text = "Розрахунок щомісячного авансового внеску з податку на прибуток підприємств . . (2" & _
            "6)"
        '
        'R025G3
        '
        Me.R025G3.Font = New System.Drawing.Font("Courier New", 10.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.R025G3.Location = New System.Drawing.Point(671, 577)
        Me.R025G3.Name = "R025G3"
        Me.R025G3.ReadOnly = True
        Me.R025G3.Size = New System.Drawing.Size(80, 23)
        Me.R025G3.TabIndex = 26
        Me.R025G3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Font = New System.Drawing.Font("Courier New", 10.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label26.Location = New System.Drawing.Point(3, 580)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(672, 17)
        Me.Label26.TabIndex = 105
        Me.Label26.Text = "Сума податків при виплаті доходів нерезидентам за останній період (р.23 - р.24)(2" & _
            "5)"
        '
        'R024G3
        '
        Me.R024G3.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.R024G3.Location = New System.Drawing.Point(671, 554)
        Me.R024G3.Name = "R024G3"
        Me.R024G3.Size = New System.Drawing.Size(80, 23)
        Me.R024G3.TabIndex = 25
        Me.R024G3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label25.Location = New System.Drawing.Point(3, 557)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(672, 17)
        Me.Label25.TabIndex = 104
        Me.Label25.Text = "Сума податків при виплаті доходів нерезидентам за попередній період. . . . . . (2" & _
            "4)"
        '
        'R023G3
        '
        Me.R023G3.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.R023G3.Location = New System.Drawing.Point(671, 531)
        Me.R023G3.Name = "R023G3"
        Me.R023G3.Size = New System.Drawing.Size(80, 23)
        Me.R023G3.TabIndex = 24
        Me.R023G3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label24.Location = New System.Drawing.Point(3, 534)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(672, 17)
        Me.Label24.TabIndex = 103
        Me.Label24.Text = "Сума податків при виплаті доходів нерезидентам за звітний період . . . . . .(23 П" & _
            "Н)"
        '
        'R022G3
        '
        Me.R022G3.Font = New System.Drawing.Font("Courier New", 10.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.R022G3.Location = New System.Drawing.Point(671, 508)
        Me.R022G3.Name = "R022G3"
        Me.R022G3.ReadOnly = True
        Me.R022G3.Size = New System.Drawing.Size(80, 23)
        Me.R022G3.TabIndex = 23
        Me.R022G3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Font = New System.Drawing.Font("Courier New", 10.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label23.Location = New System.Drawing.Point(3, 511)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(672, 17)
        Me.Label23.TabIndex = 102
        Me.Label23.Text = "Сума авансового внеску при виплаті дивідендів за останній період (р.20 – р.21) (2" & _
            "2)"
        '
        'R021G3
        '
        Me.R021G3.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.R021G3.Location = New System.Drawing.Point(671, 485)
        Me.R021G3.Name = "R021G3"
        Me.R021G3.Size = New System.Drawing.Size(80, 23)
        Me.R021G3.TabIndex = 22
        Me.R021G3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label22.Location = New System.Drawing.Point(3, 488)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(672, 17)
        Me.Label22.TabIndex = 101
        Me.Label22.Text = "Сума авансового внеску при виплаті дивідендів за попередній період . . . . . . (2" & _
            "1)"
        '
        'R020G3
        '
        Me.R020G3.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.R020G3.Location = New System.Drawing.Point(671, 462)
        Me.R020G3.Name = "R020G3"
        Me.R020G3.Size = New System.Drawing.Size(80, 23)
        Me.R020G3.TabIndex = 21
        Me.R020G3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label21.Location = New System.Drawing.Point(3, 465)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(672, 17)
        Me.Label21.TabIndex = 100
        Me.Label21.Text = "Сума авансового внеску при виплаті дивідендів за звітний період. . . . . . .(20 А" & _
            "В)"
        '
        'R019G3
        '
        Me.R019G3.Font = New System.Drawing.Font("Courier New", 10.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.R019G3.Location = New System.Drawing.Point(671, 439)
        Me.R019G3.Name = "R019G3"
        Me.R019G3.ReadOnly = True
        Me.R019G3.Size = New System.Drawing.Size(80, 23)
        Me.R019G3.TabIndex = 20
        Me.R019G3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Courier New", 10.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label20.Location = New System.Drawing.Point(3, 442)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(672, 17)
        Me.Label20.TabIndex = 99
        Me.Label20.Text = "Податок на прибуток за звітний період (рядок 17 – рядок 18) (+, -) . . . . . . (1" & _
            "9)"
        '
        'R018G3
        '
        Me.R018G3.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.R018G3.Location = New System.Drawing.Point(671, 416)
        Me.R018G3.Name = "R018G3"
        Me.R018G3.Size = New System.Drawing.Size(80, 23)
        Me.R018G3.TabIndex = 19
        Me.R018G3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label19.Location = New System.Drawing.Point(3, 419)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(672, 17)
        Me.Label19.TabIndex = 98
        Me.Label19.Text = "Податок на прибуток з попереднього звітного періоду поточного року . . . . . . (1" & _
            "8)"
        '
        'R017G3
        '
        Me.R017G3.Font = New System.Drawing.Font("Courier New", 10.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.R017G3.Location = New System.Drawing.Point(671, 393)
        Me.R017G3.Name = "R017G3"
        Me.R017G3.ReadOnly = True
        Me.R017G3.Size = New System.Drawing.Size(80, 23)
        Me.R017G3.TabIndex = 18
        Me.R017G3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Courier New", 10.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label18.Location = New System.Drawing.Point(3, 396)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(672, 17)
        Me.Label18.TabIndex = 97
        Me.Label18.Text = "Податок на прибуток (р.06 + р.08 + р.10 + р.12 + р.15 – р.16 ЗП) . . . . . . . (1" & _
            "7)"
        '
        'R016G3
        '
        Me.R016G3.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.R016G3.Location = New System.Drawing.Point(671, 370)
        Me.R016G3.Name = "R016G3"
        Me.R016G3.Size = New System.Drawing.Size(80, 23)
        Me.R016G3.TabIndex = 17
        Me.R016G3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label17.Location = New System.Drawing.Point(3, 373)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(672, 17)
        Me.Label17.TabIndex = 96
        Me.Label17.Text = "Зменшення нарахованої суми податку . . . . . . . . . . . . . . . . . . . . .(16 ЗП" & _
            ")"
        '
        'R015G3
        '
        Me.R015G3.Font = New System.Drawing.Font("Courier New", 10.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.R015G3.Location = New System.Drawing.Point(671, 347)
        Me.R015G3.Name = "R015G3"
        Me.R015G3.ReadOnly = True
        Me.R015G3.Size = New System.Drawing.Size(80, 23)
        Me.R015G3.TabIndex = 16
        Me.R015G3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Courier New", 10.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label16.Location = New System.Drawing.Point(3, 350)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(672, 17)
        Me.Label16.TabIndex = 95
        Me.Label16.Text = "Податок на дохід від букмекерської діяльності (рядок 13 - рядок 14) х 18/100). (1" & _
            "5)"
        '
        'R014G3
        '
        Me.R014G3.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.R014G3.Location = New System.Drawing.Point(671, 324)
        Me.R014G3.Name = "R014G3"
        Me.R014G3.Size = New System.Drawing.Size(80, 23)
        Me.R014G3.TabIndex = 15
        Me.R014G3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label15.Location = New System.Drawing.Point(3, 327)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(672, 17)
        Me.Label15.TabIndex = 94
        Me.Label15.Text = "Сума виплачених виплат гравцю  . . . . . . . . . . . . . . . . . . . . . . . . (1" & _
            "4)"
        '
        'R013G3
        '
        Me.R013G3.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.R013G3.Location = New System.Drawing.Point(671, 301)
        Me.R013G3.Name = "R013G3"
        Me.R013G3.Size = New System.Drawing.Size(80, 23)
        Me.R013G3.TabIndex = 14
        Me.R013G3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label14.Location = New System.Drawing.Point(3, 304)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(672, 17)
        Me.Label14.TabIndex = 91
        Me.Label14.Text = "Сума доходу від букмекерської діяльності, азартних ігор без гральних автоматів (1" & _
            "3)"
        '
        'R012G3
        '
        Me.R012G3.Font = New System.Drawing.Font("Courier New", 10.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.R012G3.Location = New System.Drawing.Point(671, 278)
        Me.R012G3.Name = "R012G3"
        Me.R012G3.ReadOnly = True
        Me.R012G3.Size = New System.Drawing.Size(80, 23)
        Me.R012G3.TabIndex = 13
        Me.R012G3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Courier New", 10.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label13.Location = New System.Drawing.Point(3, 281)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(672, 17)
        Me.Label13.TabIndex = 89
        Me.Label13.Text = "Податок на дохід від азартних ігор з гральними автоматами (рядок 11 x 10/100). (1" & _
            "2)"
        '
        'R011G3
        '
        Me.R011G3.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.R011G3.Location = New System.Drawing.Point(671, 255)
        Me.R011G3.Name = "R011G3"
        Me.R011G3.Size = New System.Drawing.Size(80, 23)
        Me.R011G3.TabIndex = 12
        Me.R011G3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label12.Location = New System.Drawing.Point(3, 258)
        Me.Label12.Name = "Label12"
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
        InitializeComponentPart6()
        InitializeComponentPart7()
    End Sub

End Class
