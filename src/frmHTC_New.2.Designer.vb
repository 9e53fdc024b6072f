Partial Class frmHTC_New
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.ComboFacility = New System.Windows.Forms.ComboBox()
        Me.TC089 = New System.Windows.Forms.TextBox()
        Me.TC090 = New System.Windows.Forms.TextBox()
        Me.TC091 = New System.Windows.Forms.TextBox()
        Me.TC083 = New System.Windows.Forms.TextBox()
        Me.TC084 = New System.Windows.Forms.TextBox()
        Me.HT087 = New System.Windows.Forms.TextBox()
        Me.txtFacilityID = New System.Windows.Forms.TextBox()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.txtDistrictID = New System.Windows.Forms.TextBox()
        Me.txtRegionID = New System.Windows.Forms.TextBox()
        Me.POSID = New System.Windows.Forms.TextBox()
        Me.ComboDistrict = New System.Windows.Forms.ComboBox()
        Me.ComboRegion = New System.Windows.Forms.ComboBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TC085 = New System.Windows.Forms.TextBox()
        Me.HT088 = New System.Windows.Forms.TextBox()
        Me.TC072 = New System.Windows.Forms.TextBox()
        Me.HT096 = New System.Windows.Forms.TextBox()
        Me.TC078 = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.HT095 = New System.Windows.Forms.TextBox()
        Me.ComboYear = New System.Windows.Forms.ComboBox()
        Me.TC104 = New System.Windows.Forms.TextBox()
        Me.TC103 = New System.Windows.Forms.TextBox()
        Me.TC102 = New System.Windows.Forms.TextBox()
        Me.TC098 = New System.Windows.Forms.TextBox()
        Me.TC097 = New System.Windows.Forms.TextBox()
        Me.TC092 = New System.Windows.Forms.TextBox()
        Me.TC065 = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.TC096 = New System.Windows.Forms.TextBox()
        Me.HT080 = New System.Windows.Forms.TextBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.ComboQuater = New System.Windows.Forms.ComboBox()
        Me.ComboPOS = New System.Windows.Forms.ComboBox()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.TableLayoutPanel3 = New System.Windows.Forms.TableLayoutPanel()
        Me.TextBox308 = New System.Windows.Forms.TextBox()
        Me.HT278 = New System.Windows.Forms.TextBox()
        Me.HT277 = New System.Windows.Forms.TextBox()
        Me.HT276 = New System.Windows.Forms.TextBox()
        Me.HT275 = New System.Windows.Forms.TextBox()
        Me.HT274 = New System.Windows.Forms.TextBox()
        Me.HT273 = New System.Windows.Forms.TextBox()
        Me.HT272 = New System.Windows.Forms.TextBox()
        Me.HT271 = New System.Windows.Forms.TextBox()
        Me.TextBox299 = New System.Windows.Forms.TextBox()
        Me.HT270 = New System.Windows.Forms.TextBox()
        Me.HT269 = New System.Windows.Forms.TextBox()
        Me.HT268 = New System.Windows.Forms.TextBox()
        Me.HT267 = New System.Windows.Forms.TextBox()
        Me.HT266 = New System.Windows.Forms.TextBox()
        Me.HT265 = New System.Windows.Forms.TextBox()
        Me.HT264 = New System.Windows.Forms.TextBox()
        Me.HT263 = New System.Windows.Forms.TextBox()
        Me.TextBox290 = New System.Windows.Forms.TextBox()
        Me.TextBox289 = New System.Windows.Forms.TextBox()
        Me.HT262 = New System.Windows.Forms.TextBox()
        Me.HT261 = New System.Windows.Forms.TextBox()
        Me.HT260 = New System.Windows.Forms.TextBox()
        Me.HT259 = New System.Windows.Forms.TextBox()
        Me.HT258 = New System.Windows.Forms.TextBox()
        Me.HT257 = New System.Windows.Forms.TextBox()
        Me.HT256 = New System.Windows.Forms.TextBox()
        Me.HT255 = New System.Windows.Forms.TextBox()
        Me.TextBox280 = New System.Windows.Forms.TextBox()
        Me.HT254 = New System.Windows.Forms.TextBox()
        Me.HT253 = New System.Windows.Forms.TextBox()
        Me.HT252 = New System.Windows.Forms.TextBox()
        Me.HT251 = New System.Windows.Forms.TextBox()
        Me.HT250 = New System.Windows.Forms.TextBox()
        Me.HT249 = New System.Windows.Forms.TextBox()
        Me.HT248 = New System.Windows.Forms.TextBox()
        Me.HT247 = New System.Windows.Forms.TextBox()
        Me.TextBox271 = New System.Windows.Forms.TextBox()
        Me.TextBox270 = New System.Windows.Forms.TextBox()
        Me.HT246 = New System.Windows.Forms.TextBox()
        Me.HT245 = New System.Windows.Forms.TextBox()
        Me.HT244 = New System.Windows.Forms.TextBox()
        Me.HT243 = New System.Windows.Forms.TextBox()
        Me.HT242 = New System.Windows.Forms.TextBox()
        Me.HT241 = New System.Windows.Forms.TextBox()
        Me.HT240 = New System.Windows.Forms.TextBox()
        Me.HT239 = New System.Windows.Forms.TextBox()
        Me.TextBox261 = New System.Windows.Forms.TextBox()
        Me.HT238 = New System.Windows.Forms.TextBox()
        Me.HT237 = New System.Windows.Forms.TextBox()
        Me.HT236 = New System.Windows.Forms.TextBox()
        Me.HT235 = New System.Windows.Forms.TextBox()
        Me.HT234 = New System.Windows.Forms.TextBox()
        Me.HT233 = New System.Windows.Forms.TextBox()
        Me.HT232 = New System.Windows.Forms.TextBox()
        Me.HT231 = New System.Windows.Forms.TextBox()
        Me.TextBox252 = New System.Windows.Forms.TextBox()
        Me.HT230 = New System.Windows.Forms.TextBox()
        Me.HT229 = New System.Windows.Forms.TextBox()
        Me.HT228 = New System.Windows.Forms.TextBox()
        Me.HT227 = New System.Windows.Forms.TextBox()
        Me.HT226 = New System.Windows.Forms.TextBox()
        Me.HT225 = New System.Windows.Forms.TextBox()
        Me.HT224 = New System.Windows.Forms.TextBox()
        Me.HT223 = New System.Windows.Forms.TextBox()
        Me.TextBox243 = New System.Windows.Forms.TextBox()
        Me.HT222 = New System.Windows.Forms.TextBox()
        Me.HT221 = New System.Windows.Forms.TextBox()
        Me.HT220 = New System.Windows.Forms.TextBox()
        Me.HT219 = New System.Windows.Forms.TextBox()
        Me.HT218 = New System.Windows.Forms.TextBox()
        Me.HT217 = New System.Windows.Forms.TextBox()
        Me.HT216 = New System.Windows.Forms.TextBox()
        Me.HT215 = New System.Windows.Forms.TextBox()
        Me.TextBox234 = New System.Windows.Forms.TextBox()
        Me.HT214 = New System.Windows.Forms.TextBox()
        Me.HT213 = New System.Windows.Forms.TextBox()
        Me.HT212 = New System.Windows.Forms.TextBox()
        Me.HT211 = New System.Windows.Forms.TextBox()
        Me.HT210 = New System.Windows.Forms.TextBox()
        Me.HT209 = New System.Windows.Forms.TextBox()
        Me.HT208 = New System.Windows.Forms.TextBox()
        Me.HT207 = New System.Windows.Forms.TextBox()
        Me.TextBox225 = New System.Windows.Forms.TextBox()
        Me.HT206 = New System.Windows.Forms.TextBox()
        Me.HT205 = New System.Windows.Forms.TextBox()
        Me.HT204 = New System.Windows.Forms.TextBox()
        Me.HT203 = New System.Windows.Forms.TextBox()
        Me.HT202 = New System.Windows.Forms.TextBox()
        Me.HT201 = New System.Windows.Forms.TextBox()
        Me.HT200 = New System.Windows.Forms.TextBox()
        Me.HT199 = New System.Windows.Forms.TextBox()
        Me.TextBox216 = New System.Windows.Forms.TextBox()
        Me.HT198 = New System.Windows.Forms.TextBox()
        Me.HT197 = New System.Windows.Forms.TextBox()
        Me.HT196 = New System.Windows.Forms.TextBox()
        Me.HT195 = New System.Windows.Forms.TextBox()
        Me.HT194 = New System.Windows.Forms.TextBox()
        Me.HT193 = New System.Windows.Forms.TextBox()
        Me.HT192 = New System.Windows.Forms.TextBox()
        Me.HT191 = New System.Windows.Forms.TextBox()
        Me.TextBox207 = New System.Windows.Forms.TextBox()
        Me.HT190 = New System.Windows.Forms.TextBox()
        Me.HT189 = New System.Windows.Forms.TextBox()
        Me.HT188 = New System.Windows.Forms.TextBox()
        Me.HT187 = New System.Windows.Forms.TextBox()
        Me.HT186 = New System.Windows.Forms.TextBox()
        Me.HT185 = New System.Windows.Forms.TextBox()
        Me.HT184 = New System.Windows.Forms.TextBox()
        Me.HT183 = New System.Windows.Forms.TextBox()
        Me.TextBox198 = New System.Windows.Forms.TextBox()
        Me.HT182 = New System.Windows.Forms.TextBox()
        Me.HT181 = New System.Windows.Forms.TextBox()
        Me.HT180 = New System.Windows.Forms.TextBox()
        Me.HT179 = New System.Windows.Forms.TextBox()
        Me.HT178 = New System.Windows.Forms.TextBox()
        Me.HT177 = New System.Windows.Forms.TextBox()
        Me.HT176 = New System.Windows.Forms.TextBox()
        Me.HT175 = New System.Windows.Forms.TextBox()
        Me.TextBox189 = New System.Windows.Forms.TextBox()
        Me.HT174 = New System.Windows.Forms.TextBox()
        Me.HT173 = New System.Windows.Forms.TextBox()
        Me.HT172 = New System.Windows.Forms.TextBox()
        Me.HT171 = New System.Windows.Forms.TextBox()
        Me.HT170 = New System.Windows.Forms.TextBox()
        Me.HT169 = New System.Windows.Forms.TextBox()
        Me.HT168 = New System.Windows.Forms.TextBox()
        Me.HT167 = New System.Windows.Forms.TextBox()
        Me.TextBox180 = New System.Windows.Forms.TextBox()
        Me.HT166 = New System.Windows.Forms.TextBox()
        Me.HT165 = New System.Windows.Forms.TextBox()
        Me.HT164 = New System.Windows.Forms.TextBox()
        Me.HT163 = New System.Windows.Forms.TextBox()
        Me.HT162 = New System.Windows.Forms.TextBox()
        Me.HT161 = New System.Windows.Forms.TextBox()
        Me.HT160 = New System.Windows.Forms.TextBox()
        Me.HT159 = New System.Windows.Forms.TextBox()
        Me.TextBox171 = New System.Windows.Forms.TextBox()
        Me.HT158 = New System.Windows.Forms.TextBox()
        Me.HT157 = New System.Windows.Forms.TextBox()
        Me.HT156 = New System.Windows.Forms.TextBox()
        Me.HT155 = New System.Windows.Forms.TextBox()
        Me.HT154 = New System.Windows.Forms.TextBox()
        Me.HT153 = New System.Windows.Forms.TextBox()
        Me.HT152 = New System.Windows.Forms.TextBox()
        Me.HT151 = New System.Windows.Forms.TextBox()
        Me.TextBox162 = New System.Windows.Forms.TextBox()
        Me.HT150 = New System.Windows.Forms.TextBox()
        Me.HT149 = New System.Windows.Forms.TextBox()
        Me.HT148 = New System.Windows.Forms.TextBox()
        Me.HT147 = New System.Windows.Forms.TextBox()
        Me.HT146 = New System.Windows.Forms.TextBox()
        Me.HT145 = New System.Windows.Forms.TextBox()
        Me.HT144 = New System.Windows.Forms.TextBox()
        Me.HT143 = New System.Windows.Forms.TextBox()
        Me.TextBox153 = New System.Windows.Forms.TextBox()
        Me.HT142 = New System.Windows.Forms.TextBox()
        Me.HT141 = New System.Windows.Forms.TextBox()
        Me.HT140 = New System.Windows.Forms.TextBox()
        Me.HT139 = New System.Windows.Forms.TextBox()
        Me.HT138 = New System.Windows.Forms.TextBox()
        Me.HT137 = New System.Windows.Forms.TextBox()
        Me.HT136 = New System.Windows.Forms.TextBox()
        Me.HT135 = New System.Windows.Forms.TextBox()
        Me.TextBox144 = New System.Windows.Forms.TextBox()
        Me.HT134 = New System.Windows.Forms.TextBox()
        Me.HT133 = New System.Windows.Forms.TextBox()
        Me.HT132 = New System.Windows.Forms.TextBox()
        Me.HT131 = New System.Windows.Forms.TextBox()
        Me.HT130 = New System.Windows.Forms.TextBox()
        Me.HT129 = New System.Windows.Forms.TextBox()
        Me.HT128 = New System.Windows.Forms.TextBox()
        Me.HT127 = New System.Windows.Forms.TextBox()
        Me.TextBox135 = New System.Windows.Forms.TextBox()
        Me.HT126 = New System.Windows.Forms.TextBox()
        Me.HT125 = New System.Windows.Forms.TextBox()
        Me.HT124 = New System.Windows.Forms.TextBox()
        Me.HT123 = New System.Windows.Forms.TextBox()
        Me.HT122 = New System.Windows.Forms.TextBox()
        Me.HT121 = New System.Windows.Forms.TextBox()
        Me.HT120 = New System.Windows.Forms.TextBox()
        Me.HT119 = New System.Windows.Forms.TextBox()
        Me.TextBox126 = New System.Windows.Forms.TextBox()
        Me.HT118 = New System.Windows.Forms.TextBox()
        Me.HT117 = New System.Windows.Forms.TextBox()
        Me.HT116 = New System.Windows.Forms.TextBox()
        Me.HT115 = New System.Windows.Forms.TextBox()
        Me.HT114 = New System.Windows.Forms.TextBox()
        Me.HT113 = New System.Windows.Forms.TextBox()
        Me.HT112 = New System.Windows.Forms.TextBox()
        Me.HT111 = New System.Windows.Forms.TextBox()
        Me.TextBox117 = New System.Windows.Forms.TextBox()
        Me.HT110 = New System.Windows.Forms.TextBox()
        Me.HT109 = New System.Windows.Forms.TextBox()
        Me.HT108 = New System.Windows.Forms.TextBox()
        Me.HT107 = New System.Windows.Forms.TextBox()
        Me.HT106 = New System.Windows.Forms.TextBox()
        Me.HT105 = New System.Windows.Forms.TextBox()
        Me.HT104 = New System.Windows.Forms.TextBox()
        Me.TextBox114 = New System.Windows.Forms.TextBox()
        Me.TextBox113 = New System.Windows.Forms.TextBox()
        Me.TextBox112 = New System.Windows.Forms.TextBox()
        Me.TextBox111 = New System.Windows.Forms.TextBox()
        Me.TextBox110 = New System.Windows.Forms.TextBox()
        Me.TextBox109 = New System.Windows.Forms.TextBox()
        Me.TextBox108 = New System.Windows.Forms.TextBox()
        Me.TextBox107 = New System.Windows.Forms.TextBox()
        Me.TextBox106 = New System.Windows.Forms.TextBox()
        Me.TextBox105 = New System.Windows.Forms.TextBox()
        Me.TextBox104 = New System.Windows.Forms.TextBox()
        Me.TextBox103 = New System.Windows.Forms.TextBox()
        Me.TextBox101 = New System.Windows.Forms.TextBox()
        Me.TextBox100 = New System.Windows.Forms.TextBox()
        Me.TextBox99 = New System.Windows.Forms.TextBox()
        Me.TextBox98 = New System.Windows.Forms.TextBox()
        Me.TextBox97 = New System.Windows.Forms.TextBox()
        Me.TextBox96 = New System.Windows.Forms.TextBox()
        Me.TextBox95 = New System.Windows.Forms.TextBox()
        Me.TextBox94 = New System.Windows.Forms.TextBox()
        Me.TextBox93 = New System.Windows.Forms.TextBox()
        Me.TextBox92 = New System.Windows.Forms.TextBox()
        Me.TextBox91 = New System.Windows.Forms.TextBox()
        Me.TextBox90 = New System.Windows.Forms.TextBox()
        Me.HT094 = New System.Windows.Forms.TextBox()
        Me.HT093 = New System.Windows.Forms.TextBox()
        Me.HT092 = New System.Windows.Forms.TextBox()
        Me.HT091 = New System.Windows.Forms.TextBox()
        Me.HT090 = New System.Windows.Forms.TextBox()
        Me.HT089 = New System.Windows.Forms.TextBox()
        Me.HT086 = New System.Windows.Forms.TextBox()
        Me.HT085 = New System.Windows.Forms.TextBox()
        Me.HT084 = New System.Windows.Forms.TextBox()
        Me.HT083 = New System.Windows.Forms.TextBox()
        Me.HT082 = New System.Windows.Forms.TextBox()
        Me.HT081 = New System.Windows.Forms.TextBox()
        Me.HT078 = New System.Windows.Forms.TextBox()
        Me.HT077 = New System.Windows.Forms.TextBox()
        Me.HT076 = New System.Windows.Forms.TextBox()
        Me.HT075 = New System.Windows.Forms.TextBox()
        Me.HT074 = New System.Windows.Forms.TextBox()
        Me.HT073 = New System.Windows.Forms.TextBox()
        Me.HT070 = New System.Windows.Forms.TextBox()
        Me.HT069 = New System.Windows.Forms.TextBox()
        Me.HT068 = New System.Windows.Forms.TextBox()
        Me.HT067 = New System.Windows.Forms.TextBox()
        Me.HT066 = New System.Windows.Forms.TextBox()
        Me.HT065 = New System.Windows.Forms.TextBox()
        Me.HT062 = New System.Windows.Forms.TextBox()
        Me.HT061 = New System.Windows.Forms.TextBox()
        Me.HT060 = New System.Windows.Forms.TextBox()
        Me.HT059 = New System.Windows.Forms.TextBox()
        Me.HT058 = New System.Windows.Forms.TextBox()
        Me.HT057 = New System.Windows.Forms.TextBox()
        Me.HT054 = New System.Windows.Forms.TextBox()
        Me.HT053 = New System.Windows.Forms.TextBox()
        Me.HT052 = New System.Windows.Forms.TextBox()
        Me.HT051 = New System.Windows.Forms.TextBox()
        Me.HT050 = New System.Windows.Forms.TextBox()
        Me.HT049 = New System.Windows.Forms.TextBox()
        Me.HT046 = New System.Windows.Forms.TextBox()
        Me.HT045 = New System.Windows.Forms.TextBox()
        Me.HT044 = New System.Windows.Forms.TextBox()
        Me.HT043 = New System.Windows.Forms.TextBox()
        Me.HT042 = New System.Windows.Forms.TextBox()
        Me.HT041 = New System.Windows.Forms.TextBox()
        Me.HT038 = New System.Windows.Forms.TextBox()
        Me.HT037 = New System.Windows.Forms.TextBox()
        Me.HT036 = New System.Windows.Forms.TextBox()
        Me.HT035 = New System.Windows.Forms.TextBox()
        Me.HT034 = New System.Windows.Forms.TextBox()
        Me.HT033 = New System.Windows.Forms.TextBox()
        Me.HT030 = New System.Windows.Forms.TextBox()
        Me.HT029 = New System.Windows.Forms.TextBox()
        Me.HT028 = New System.Windows.Forms.TextBox()
        Me.HT027 = New System.Windows.Forms.TextBox()
        Me.HT026 = New System.Windows.Forms.TextBox()
        Me.HT025 = New System.Windows.Forms.TextBox()
        Me.HT022 = New System.Windows.Forms.TextBox()
        Me.HT021 = New System.Windows.Forms.TextBox()
        Me.HT020 = New System.Windows.Forms.TextBox()
        Me.HT019 = New System.Windows.Forms.TextBox()
        Me.HT018 = New System.Windows.Forms.TextBox()
        Me.HT017 = New System.Windows.Forms.TextBox()
        Me.HT014 = New System.Windows.Forms.TextBox()
        Me.HT013 = New System.Windows.Forms.TextBox()
        Me.HT012 = New System.Windows.Forms.TextBox()
        Me.HT011 = New System.Windows.Forms.TextBox()
        Me.HT010 = New System.Windows.Forms.TextBox()
        Me.HT009 = New System.Windows.Forms.TextBox()
        Me.HT006 = New System.Windows.Forms.TextBox()
        Me.HT005 = New System.Windows.Forms.TextBox()
        Me.HT004 = New System.Windows.Forms.TextBox()
        Me.HT003 = New System.Windows.Forms.TextBox()
        Me.HT002 = New System.Windows.Forms.TextBox()
        Me.HT001 = New System.Windows.Forms.TextBox()
        Me.HT063 = New System.Windows.Forms.TextBox()
        Me.HT047 = New System.Windows.Forms.TextBox()
        Me.HT016 = New System.Windows.Forms.TextBox()
        Me.HT079 = New System.Windows.Forms.TextBox()
        Me.TC059 = New System.Windows.Forms.TextBox()
        Me.HT072 = New System.Windows.Forms.TextBox()
        Me.HT071 = New System.Windows.Forms.TextBox()
        Me.TC053 = New System.Windows.Forms.TextBox()
        Me.TC052 = New System.Windows.Forms.TextBox()
        Me.HT064 = New System.Windows.Forms.TextBox()
        Me.HT056 = New System.Windows.Forms.TextBox()
        Me.TC040 = New System.Windows.Forms.TextBox()
        Me.TC039 = New System.Windows.Forms.TextBox()
        Me.HT048 = New System.Windows.Forms.TextBox()
        Me.HT040 = New System.Windows.Forms.TextBox()
        Me.TOTAL_3 = New System.Windows.Forms.TextBox()
        Me.TC026 = New System.Windows.Forms.TextBox()
        Me.TOTAL_2 = New System.Windows.Forms.TextBox()
        Me.TC013 = New System.Windows.Forms.TextBox()
        Me.HT015 = New System.Windows.Forms.TextBox()
        Me.HT023 = New System.Windows.Forms.TextBox()
        Me.TC020 = New System.Windows.Forms.TextBox()
        Me.TC033 = New System.Windows.Forms.TextBox()
        Me.TC046 = New System.Windows.Forms.TextBox()
        Me.HT055 = New System.Windows.Forms.TextBox()
        Me.Label195 = New System.Windows.Forms.Label()
        Me.Label196 = New System.Windows.Forms.Label()
        Me.Label197 = New System.Windows.Forms.Label()
        Me.TOTAL_1 = New System.Windows.Forms.TextBox()
        Me.TC007 = New System.Windows.Forms.TextBox()
        Me.HT007 = New System.Windows.Forms.TextBox()
        Me.HT008 = New System.Windows.Forms.TextBox()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.HT032 = New System.Windows.Forms.TextBox()
        Me.Label198 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.HT024 = New System.Windows.Forms.TextBox()
        Me.HT039 = New System.Windows.Forms.TextBox()
        Me.TC066 = New System.Windows.Forms.TextBox()
        Me.TC079 = New System.Windows.Forms.TextBox()
        Me.HT098 = New System.Windows.Forms.TextBox()
        Me.HT031 = New System.Windows.Forms.TextBox()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.HT099 = New System.Windows.Forms.TextBox()
        Me.HT100 = New System.Windows.Forms.TextBox()
        Me.HT101 = New System.Windows.Forms.TextBox()
        Me.HT102 = New System.Windows.Forms.TextBox()
        Me.TC112 = New System.Windows.Forms.TextBox()
        Me.TC113 = New System.Windows.Forms.TextBox()
        Me.TC114 = New System.Windows.Forms.TextBox()
        Me.TC115 = New System.Windows.Forms.TextBox()
        Me.TC116 = New System.Windows.Forms.TextBox()
        Me.TC117 = New System.Windows.Forms.TextBox()
        Me.TC118 = New System.Windows.Forms.TextBox()
        Me.TC119 = New System.Windows.Forms.TextBox()
        Me.TC120 = New System.Windows.Forms.TextBox()
        Me.HT279 = New System.Windows.Forms.TextBox()
        Me.HT280 = New System.Windows.Forms.TextBox()
        Me.HT281 = New System.Windows.Forms.TextBox()
        Me.HT282 = New System.Windows.Forms.TextBox()
        Me.HT283 = New System.Windows.Forms.TextBox()
        Me.HT284 = New System.Windows.Forms.TextBox()
        Me.HT285 = New System.Windows.Forms.TextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.HT097 = New System.Windows.Forms.TextBox()
        Me.txtAlikotoka = New System.Windows.Forms.Label()
        Me.txtRufaa = New System.Windows.Forms.Label()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label57 = New System.Windows.Forms.Label()
        Me.Label58 = New System.Windows.Forms.Label()
        Me.Label59 = New System.Windows.Forms.Label()
        Me.Label60 = New System.Windows.Forms.Label()
        Me.Label61 = New System.Windows.Forms.Label()
        Me.Label62 = New System.Windows.Forms.Label()
        Me.Label63 = New System.Windows.Forms.Label()
        Me.Label64 = New System.Windows.Forms.Label()
        Me.HT103 = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.GroupBox3.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.TableLayoutPanel3.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(371, 18)
        Me.Label5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(53, 18)
        Me.Label5.TabIndex = 34
        Me.Label5.Text = "Facility"
        '
        'ComboFacility
        '
        Me.ComboFacility.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboFacility.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboFacility.FormattingEnabled = True
        Me.ComboFacility.Location = New System.Drawing.Point(435, 15)
        Me.ComboFacility.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.ComboFacility.Name = "ComboFacility"
        Me.ComboFacility.Size = New System.Drawing.Size(231, 26)
        Me.ComboFacility.TabIndex = 30
        '
        'TC089
        '
        Me.TC089.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TC089.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TC089.Location = New System.Drawing.Point(1644, 377)
        Me.TC089.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TC089.Name = "TC089"
        Me.TC089.ReadOnly = True
        Me.TC089.Size = New System.Drawing.Size(57, 22)
        Me.TC089.TabIndex = 2075
        Me.TC089.TabStop = False
        Me.TC089.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TC090
        '
        Me.TC090.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TC090.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TC090.Location = New System.Drawing.Point(1713, 377)
        Me.TC090.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TC090.Name = "TC090"
        Me.TC090.ReadOnly = True
        Me.TC090.Size = New System.Drawing.Size(57, 22)
        Me.TC090.TabIndex = 2076
        Me.TC090.TabStop = False
        Me.TC090.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TC091
        '
        Me.TC091.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TC091.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TC091.Location = New System.Drawing.Point(1787, 377)
        Me.TC091.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TC091.Name = "TC091"
        Me.TC091.ReadOnly = True
        Me.TC091.Size = New System.Drawing.Size(57, 22)
        Me.TC091.TabIndex = 2077
        Me.TC091.TabStop = False
        Me.TC091.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TC083
        '
        Me.TC083.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TC083.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TC083.Location = New System.Drawing.Point(1023, 377)
        Me.TC083.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TC083.Name = "TC083"
        Me.TC083.ReadOnly = True
        Me.TC083.Size = New System.Drawing.Size(57, 22)
        Me.TC083.TabIndex = 2070
        Me.TC083.TabStop = False
        Me.TC083.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'POSID
        '
        Me.POSID.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.POSID.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.POSID.Enabled = False
        Me.POSID.Location = New System.Drawing.Point(668, 63)
        Me.POSID.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.POSID.Name = "POSID"
        Me.POSID.Size = New System.Drawing.Size(64, 15)
        Me.POSID.TabIndex = 38
        '
        'TC084
        '
        Me.TC084.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TC084.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TC084.Location = New System.Drawing.Point(1092, 377)
        Me.TC084.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TC084.Name = "TC084"
        Me.TC084.ReadOnly = True
        Me.TC084.Size = New System.Drawing.Size(57, 22)
        Me.TC084.TabIndex = 2071
        Me.TC084.TabStop = False
        Me.TC084.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HT087
        '
        Me.HT087.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.HT087.Location = New System.Drawing.Point(1023, 333)
        Me.HT087.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.HT087.Name = "HT087"
        Me.HT087.Size = New System.Drawing.Size(57, 22)
        Me.HT087.TabIndex = 2287
        Me.HT087.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtFacilityID
        '
        Me.txtFacilityID.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.txtFacilityID.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtFacilityID.Enabled = False
        Me.txtFacilityID.Location = New System.Drawing.Point(669, 23)
        Me.txtFacilityID.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.txtFacilityID.Name = "txtFacilityID"
        Me.txtFacilityID.Size = New System.Drawing.Size(64, 15)
        Me.txtFacilityID.TabIndex = 35
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.txtDistrictID)
        Me.GroupBox3.Controls.Add(Me.txtRegionID)
        Me.GroupBox3.Controls.Add(Me.ComboDistrict)
        Me.GroupBox3.Controls.Add(Me.ComboRegion)
        Me.GroupBox3.Controls.Add(Me.Label1)
        Me.GroupBox3.Controls.Add(Me.Label2)
        Me.GroupBox3.Location = New System.Drawing.Point(8, -1)
        Me.GroupBox3.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Padding = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox3.Size = New System.Drawing.Size(308, 86)
        Me.GroupBox3.TabIndex = 31
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Location"
        '
        'txtDistrictID
        '
        Me.txtDistrictID.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.txtDistrictID.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtDistrictID.Enabled = False
        Me.txtDistrictID.Location = New System.Drawing.Point(248, 60)
        Me.txtDistrictID.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.txtDistrictID.Name = "txtDistrictID"
        Me.txtDistrictID.Size = New System.Drawing.Size(39, 15)
        Me.txtDistrictID.TabIndex = 17
        '
        'txtRegionID
        '
        Me.txtRegionID.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.txtRegionID.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtRegionID.Enabled = False
        Me.txtRegionID.Location = New System.Drawing.Point(248, 26)
        Me.txtRegionID.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.txtRegionID.Name = "txtRegionID"
        Me.txtRegionID.Size = New System.Drawing.Size(39, 15)
        Me.txtRegionID.TabIndex = 16
        '
        'ComboDistrict
        '
        Me.ComboDistrict.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboDistrict.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboDistrict.FormattingEnabled = True
        Me.ComboDistrict.Location = New System.Drawing.Point(87, 54)
        Me.ComboDistrict.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.ComboDistrict.Name = "ComboDistrict"
        Me.ComboDistrict.Size = New System.Drawing.Size(160, 26)
        Me.ComboDistrict.TabIndex = 2
        '
        'ComboRegion
        '
        Me.ComboRegion.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboRegion.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboRegion.FormattingEnabled = True
        Me.ComboRegion.Location = New System.Drawing.Point(87, 20)
        Me.ComboRegion.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.ComboRegion.Name = "ComboRegion"
        Me.ComboRegion.Size = New System.Drawing.Size(160, 26)
        Me.ComboRegion.TabIndex = 1
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(16, 58)
        Me.Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(54, 18)
        Me.Label1.TabIndex = 13
        Me.Label1.Text = "District"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(16, 20)
        Me.Label2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(55, 18)
        Me.Label2.TabIndex = 12
        Me.Label2.Text = "Region"
        '
        'TC085
        '
        Me.TC085.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TC085.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TC085.Location = New System.Drawing.Point(1161, 377)
        Me.TC085.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TC085.Name = "TC085"
        Me.TC085.ReadOnly = True
        Me.TC085.Size = New System.Drawing.Size(57, 22)
        Me.TC085.TabIndex = 2072
        Me.TC085.TabStop = False
        Me.TC085.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HT088
        '
        Me.HT088.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.HT088.Location = New System.Drawing.Point(1092, 333)
        Me.HT088.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.HT088.Name = "HT088"
        Me.HT088.Size = New System.Drawing.Size(57, 22)
        Me.HT088.TabIndex = 2288
        Me.HT088.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TC072
        '
        Me.TC072.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TC072.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TC072.Location = New System.Drawing.Point(1161, 333)
        Me.TC072.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TC072.Name = "TC072"
        Me.TC072.ReadOnly = True
        Me.TC072.Size = New System.Drawing.Size(57, 22)
        Me.TC072.TabIndex = 2061
        Me.TC072.TabStop = False
        Me.TC072.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HT096
        '
        Me.HT096.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.HT096.Location = New System.Drawing.Point(1713, 333)
        Me.HT096.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.HT096.Name = "HT096"
        Me.HT096.Size = New System.Drawing.Size(57, 22)
        Me.HT096.TabIndex = 2296
        Me.HT096.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TC078
        '
        Me.TC078.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TC078.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TC078.Location = New System.Drawing.Point(1786, 333)
        Me.TC078.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TC078.Name = "TC078"
        Me.TC078.ReadOnly = True
        Me.TC078.Size = New System.Drawing.Size(59, 22)
        Me.TC078.TabIndex = 2066
        Me.TC078.TabStop = False
        Me.TC078.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(17, 26)
        Me.Label4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(50, 18)
        Me.Label4.TabIndex = 10
        Me.Label4.Text = "Month"
        '
        'HT095
        '
        Me.HT095.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.HT095.Location = New System.Drawing.Point(1643, 333)
        Me.HT095.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.HT095.Name = "HT095"
        Me.HT095.Size = New System.Drawing.Size(59, 22)
        Me.HT095.TabIndex = 2295
        Me.HT095.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ComboYear
        '
        Me.ComboYear.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboYear.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboYear.FormattingEnabled = True
        Me.ComboYear.Items.AddRange(New Object() {"2016", "2015", "2014", "2013", "2012", "2011", "2010", "2009", "2008"})
        Me.ComboYear.Location = New System.Drawing.Point(84, 59)
        Me.ComboYear.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.ComboYear.Name = "ComboYear"
        Me.ComboYear.Size = New System.Drawing.Size(113, 26)
        Me.ComboYear.TabIndex = 5
        '
        'TC104
        '
        Me.TC104.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TC104.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TC104.Location = New System.Drawing.Point(1787, 421)
        Me.TC104.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TC104.Name = "TC104"
        Me.TC104.ReadOnly = True
        Me.TC104.Size = New System.Drawing.Size(57, 22)
        Me.TC104.TabIndex = 2088
        Me.TC104.TabStop = False
        Me.TC104.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TC103
        '
        Me.TC103.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TC103.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TC103.Location = New System.Drawing.Point(1713, 421)
        Me.TC103.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TC103.Name = "TC103"
        Me.TC103.ReadOnly = True
        Me.TC103.Size = New System.Drawing.Size(57, 22)
        Me.TC103.TabIndex = 2087
        Me.TC103.TabStop = False
        Me.TC103.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TC102
        '
        Me.TC102.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TC102.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TC102.Location = New System.Drawing.Point(1644, 421)
        Me.TC102.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TC102.Name = "TC102"
        Me.TC102.ReadOnly = True
        Me.TC102.Size = New System.Drawing.Size(57, 22)
        Me.TC102.TabIndex = 2086
        Me.TC102.TabStop = False
        Me.TC102.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TC098
        '
        Me.TC098.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TC098.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TC098.Location = New System.Drawing.Point(1161, 421)
        Me.TC098.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TC098.Name = "TC098"
        Me.TC098.ReadOnly = True
        Me.TC098.Size = New System.Drawing.Size(57, 22)
        Me.TC098.TabIndex = 2083
        Me.TC098.TabStop = False
        Me.TC098.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TC097
        '
        Me.TC097.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TC097.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TC097.Location = New System.Drawing.Point(1092, 421)
        Me.TC097.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TC097.Name = "TC097"
        Me.TC097.ReadOnly = True
        Me.TC097.Size = New System.Drawing.Size(57, 22)
        Me.TC097.TabIndex = 2082
        Me.TC097.TabStop = False
        Me.TC097.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TC092
        '
        Me.TC092.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TC092.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TC092.Location = New System.Drawing.Point(540, 421)
        Me.TC092.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TC092.Name = "TC092"
        Me.TC092.ReadOnly = True
        Me.TC092.Size = New System.Drawing.Size(57, 22)
        Me.TC092.TabIndex = 2078
        Me.TC092.TabStop = False
        Me.TC092.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TC065
        '
        Me.TC065.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TC065.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TC065.Location = New System.Drawing.Point(1787, 289)
        Me.TC065.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TC065.Name = "TC065"
        Me.TC065.ReadOnly = True
        Me.TC065.Size = New System.Drawing.Size(57, 22)
        Me.TC065.TabIndex = 2055
        Me.TC065.TabStop = False
        Me.TC065.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(23, 64)
        Me.Label3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(38, 18)
        Me.Label3.TabIndex = 11
        Me.Label3.Text = "Year"
        '
        'TC096
        '
        Me.TC096.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TC096.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TC096.Location = New System.Drawing.Point(1023, 421)
        Me.TC096.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TC096.Name = "TC096"
        Me.TC096.ReadOnly = True
        Me.TC096.Size = New System.Drawing.Size(57, 22)
        Me.TC096.TabIndex = 2081
        Me.TC096.TabStop = False
        Me.TC096.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HT080
        '
        Me.HT080.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.HT080.Location = New System.Drawing.Point(1713, 289)
        Me.HT080.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.HT080.Name = "HT080"
        Me.HT080.Size = New System.Drawing.Size(57, 22)
        Me.HT080.TabIndex = 2280
        Me.HT080.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.Panel3)
        Me.Panel1.Controls.Add(Me.TableLayoutPanel3)
        Me.Panel1.Location = New System.Drawing.Point(3, 10)
        Me.Panel1.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1871, 1771)
        Me.Panel1.TabIndex = 28
        '
        'Panel3
        '
        Me.Panel3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel3.Controls.Add(Me.GroupBox2)
        Me.Panel3.Controls.Add(Me.Label5)
        Me.Panel3.Controls.Add(Me.txtFacilityID)
        Me.Panel3.Controls.Add(Me.ComboFacility)
        Me.Panel3.Controls.Add(Me.POSID)
        Me.Panel3.Controls.Add(Me.GroupBox3)
        Me.Panel3.Controls.Add(Me.ComboPOS)
        Me.Panel3.Controls.Add(Me.Label49)
        Me.Panel3.Location = New System.Drawing.Point(3, 1)
        Me.Panel3.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(1297, 102)
        Me.Panel3.TabIndex = 42
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.ComboQuater)
        Me.GroupBox2.Controls.Add(Me.ComboYear)
        Me.GroupBox2.Controls.Add(Me.Label3)
        Me.GroupBox2.Controls.Add(Me.Label4)
        Me.GroupBox2.Location = New System.Drawing.Point(759, -1)
        Me.GroupBox2.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Padding = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox2.Size = New System.Drawing.Size(213, 96)
        Me.GroupBox2.TabIndex = 32
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Reporting Period"
        '
        'ComboQuater
        '
        Me.ComboQuater.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboQuater.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboQuater.FormattingEnabled = True
        Me.ComboQuater.Location = New System.Drawing.Point(84, 22)
        Me.ComboQuater.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.ComboQuater.Name = "ComboQuater"
        Me.ComboQuater.Size = New System.Drawing.Size(112, 26)
        Me.ComboQuater.TabIndex = 4
        '
        'ComboPOS
        '
        Me.ComboPOS.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboPOS.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboPOS.FormattingEnabled = True
        Me.ComboPOS.Items.AddRange(New Object() {"80"})
        Me.ComboPOS.Location = New System.Drawing.Point(433, 54)
        Me.ComboPOS.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.ComboPOS.Name = "ComboPOS"
        Me.ComboPOS.Size = New System.Drawing.Size(231, 26)
        Me.ComboPOS.TabIndex = 36
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label49.Location = New System.Drawing.Point(369, 58)
        Me.Label49.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(40, 18)
        Me.Label49.TabIndex = 37
        Me.Label49.Text = "POS"
        '
        'TableLayoutPanel3
        '
        Me.TableLayoutPanel3.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.TableLayoutPanel3.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel3.ColumnCount = 20
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 533.0!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 68.0!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 68.0!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 68.0!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 68.0!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 68.0!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 68.0!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 68.0!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 68.0!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 68.0!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 68.0!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 68.0!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 68.0!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 68.0!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 68.0!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 68.0!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 68.0!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 68.0!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 68.0!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 76.0!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 27.0!))
        Me.TableLayoutPanel3.Controls.Add(Me.TextBox308, 19, 28)
        Me.TableLayoutPanel3.Controls.Add(Me.HT278, 18, 28)
        Me.TableLayoutPanel3.Controls.Add(Me.HT277, 17, 28)
        Me.TableLayoutPanel3.Controls.Add(Me.HT276, 16, 28)
        Me.TableLayoutPanel3.Controls.Add(Me.HT275, 15, 28)
        Me.TableLayoutPanel3.Controls.Add(Me.HT274, 14, 28)
        Me.TableLayoutPanel3.Controls.Add(Me.HT273, 13, 28)
        Me.TableLayoutPanel3.Controls.Add(Me.HT272, 12, 28)
        Me.TableLayoutPanel3.Controls.Add(Me.HT271, 11, 28)
        Me.TableLayoutPanel3.Controls.Add(Me.TextBox299, 10, 28)
        Me.TableLayoutPanel3.Controls.Add(Me.HT270, 9, 28)
        Me.TableLayoutPanel3.Controls.Add(Me.HT269, 8, 28)
        Me.TableLayoutPanel3.Controls.Add(Me.HT268, 7, 28)
        Me.TableLayoutPanel3.Controls.Add(Me.HT267, 6, 28)
        Me.TableLayoutPanel3.Controls.Add(Me.HT266, 5, 28)
        Me.TableLayoutPanel3.Controls.Add(Me.HT265, 4, 28)
        Me.TableLayoutPanel3.Controls.Add(Me.HT264, 3, 28)
        Me.TableLayoutPanel3.Controls.Add(Me.HT263, 2, 28)
        Me.TableLayoutPanel3.Controls.Add(Me.TextBox290, 1, 28)
        Me.TableLayoutPanel3.Controls.Add(Me.TextBox289, 19, 27)
        Me.TableLayoutPanel3.Controls.Add(Me.HT262, 18, 27)
        Me.TableLayoutPanel3.Controls.Add(Me.HT261, 17, 27)
        Me.TableLayoutPanel3.Controls.Add(Me.HT260, 16, 27)
        Me.TableLayoutPanel3.Controls.Add(Me.HT259, 15, 27)
        Me.TableLayoutPanel3.Controls.Add(Me.HT258, 14, 27)
        Me.TableLayoutPanel3.Controls.Add(Me.HT257, 13, 27)
        Me.TableLayoutPanel3.Controls.Add(Me.HT256, 12, 27)
        Me.TableLayoutPanel3.Controls.Add(Me.HT255, 11, 27)
        Me.TableLayoutPanel3.Controls.Add(Me.TextBox280, 10, 27)
        Me.TableLayoutPanel3.Controls.Add(Me.HT254, 9, 27)
        Me.TableLayoutPanel3.Controls.Add(Me.HT253, 8, 27)
        Me.TableLayoutPanel3.Controls.Add(Me.HT252, 7, 27)
        Me.TableLayoutPanel3.Controls.Add(Me.HT251, 6, 27)
        Me.TableLayoutPanel3.Controls.Add(Me.HT250, 5, 27)
        Me.TableLayoutPanel3.Controls.Add(Me.HT249, 4, 27)
        Me.TableLayoutPanel3.Controls.Add(Me.HT248, 3, 27)
        Me.TableLayoutPanel3.Controls.Add(Me.HT247, 2, 27)
        Me.TableLayoutPanel3.Controls.Add(Me.TextBox271, 1, 27)
        Me.TableLayoutPanel3.Controls.Add(Me.TextBox270, 19, 26)
        Me.TableLayoutPanel3.Controls.Add(Me.HT246, 18, 26)
        Me.TableLayoutPanel3.Controls.Add(Me.HT245, 17, 26)
        Me.TableLayoutPanel3.Controls.Add(Me.HT244, 16, 26)
        Me.TableLayoutPanel3.Controls.Add(Me.HT243, 15, 26)
        Me.TableLayoutPanel3.Controls.Add(Me.HT242, 14, 26)
        Me.TableLayoutPanel3.Controls.Add(Me.HT241, 13, 26)
        Me.TableLayoutPanel3.Controls.Add(Me.HT240, 12, 26)
        Me.TableLayoutPanel3.Controls.Add(Me.HT239, 11, 26)
        Me.TableLayoutPanel3.Controls.Add(Me.TextBox261, 10, 26)
        Me.TableLayoutPanel3.Controls.Add(Me.HT238, 9, 26)
        Me.TableLayoutPanel3.Controls.Add(Me.HT237, 8, 26)
        Me.TableLayoutPanel3.Controls.Add(Me.HT236, 7, 26)
        Me.TableLayoutPanel3.Controls.Add(Me.HT235, 6, 26)
        Me.TableLayoutPanel3.Controls.Add(Me.HT234, 5, 26)
        Me.TableLayoutPanel3.Controls.Add(Me.HT233, 4, 26)
        Me.TableLayoutPanel3.Controls.Add(Me.HT232, 3, 26)
        Me.TableLayoutPanel3.Controls.Add(Me.HT231, 2, 26)
        Me.TableLayoutPanel3.Controls.Add(Me.TextBox252, 19, 25)
        Me.TableLayoutPanel3.Controls.Add(Me.HT230, 18, 25)
        Me.TableLayoutPanel3.Controls.Add(Me.HT229, 17, 25)
        Me.TableLayoutPanel3.Controls.Add(Me.HT228, 16, 25)
        Me.TableLayoutPanel3.Controls.Add(Me.HT227, 15, 25)
        Me.TableLayoutPanel3.Controls.Add(Me.HT226, 14, 25)
        Me.TableLayoutPanel3.Controls.Add(Me.HT225, 13, 25)
        Me.TableLayoutPanel3.Controls.Add(Me.HT224, 12, 25)
        Me.TableLayoutPanel3.Controls.Add(Me.HT223, 11, 25)
        Me.TableLayoutPanel3.Controls.Add(Me.TextBox243, 10, 25)
        Me.TableLayoutPanel3.Controls.Add(Me.HT222, 9, 25)
        Me.TableLayoutPanel3.Controls.Add(Me.HT221, 8, 25)
        Me.TableLayoutPanel3.Controls.Add(Me.HT220, 7, 25)
        Me.TableLayoutPanel3.Controls.Add(Me.HT219, 6, 25)
        Me.TableLayoutPanel3.Controls.Add(Me.HT218, 5, 25)
        Me.TableLayoutPanel3.Controls.Add(Me.HT217, 4, 25)
        Me.TableLayoutPanel3.Controls.Add(Me.HT216, 3, 25)
        Me.TableLayoutPanel3.Controls.Add(Me.HT215, 2, 25)
        Me.TableLayoutPanel3.Controls.Add(Me.TextBox234, 19, 24)
        Me.TableLayoutPanel3.Controls.Add(Me.HT214, 18, 24)
        Me.TableLayoutPanel3.Controls.Add(Me.HT213, 17, 24)
        Me.TableLayoutPanel3.Controls.Add(Me.HT212, 16, 24)
        Me.TableLayoutPanel3.Controls.Add(Me.HT211, 15, 24)
        Me.TableLayoutPanel3.Controls.Add(Me.HT210, 14, 24)
        Me.TableLayoutPanel3.Controls.Add(Me.HT209, 13, 24)
        Me.TableLayoutPanel3.Controls.Add(Me.HT208, 12, 24)
        Me.TableLayoutPanel3.Controls.Add(Me.HT207, 11, 24)
        Me.TableLayoutPanel3.Controls.Add(Me.TextBox225, 10, 24)
        Me.TableLayoutPanel3.Controls.Add(Me.HT206, 9, 24)
        Me.TableLayoutPanel3.Controls.Add(Me.HT205, 8, 24)
        Me.TableLayoutPanel3.Controls.Add(Me.HT204, 7, 24)
        Me.TableLayoutPanel3.Controls.Add(Me.HT203, 6, 24)
        Me.TableLayoutPanel3.Controls.Add(Me.HT202, 5, 24)
        Me.TableLayoutPanel3.Controls.Add(Me.HT201, 4, 24)
        Me.TableLayoutPanel3.Controls.Add(Me.HT200, 3, 24)
        Me.TableLayoutPanel3.Controls.Add(Me.HT199, 2, 24)
        Me.TableLayoutPanel3.Controls.Add(Me.TextBox216, 19, 23)
        Me.TableLayoutPanel3.Controls.Add(Me.HT198, 18, 23)
        Me.TableLayoutPanel3.Controls.Add(Me.HT197, 17, 23)
        Me.TableLayoutPanel3.Controls.Add(Me.HT196, 16, 23)
        Me.TableLayoutPanel3.Controls.Add(Me.HT195, 15, 23)
        Me.TableLayoutPanel3.Controls.Add(Me.HT194, 14, 23)
        Me.TableLayoutPanel3.Controls.Add(Me.HT193, 13, 23)
        Me.TableLayoutPanel3.Controls.Add(Me.HT192, 12, 23)
        Me.TableLayoutPanel3.Controls.Add(Me.HT191, 11, 23)
        Me.TableLayoutPanel3.Controls.Add(Me.TextBox207, 10, 23)
        Me.TableLayoutPanel3.Controls.Add(Me.HT190, 9, 23)
        Me.TableLayoutPanel3.Controls.Add(Me.HT189, 8, 23)
        Me.TableLayoutPanel3.Controls.Add(Me.HT188, 7, 23)
        Me.TableLayoutPanel3.Controls.Add(Me.HT187, 6, 23)
        Me.TableLayoutPanel3.Controls.Add(Me.HT186, 5, 23)
        Me.TableLayoutPanel3.Controls.Add(Me.HT185, 4, 23)
        Me.TableLayoutPanel3.Controls.Add(Me.HT184, 3, 23)
        Me.TableLayoutPanel3.Controls.Add(Me.HT183, 2, 23)
        Me.TableLayoutPanel3.Controls.Add(Me.TextBox198, 19, 22)
        Me.TableLayoutPanel3.Controls.Add(Me.HT182, 18, 22)
        Me.TableLayoutPanel3.Controls.Add(Me.HT181, 17, 22)
        Me.TableLayoutPanel3.Controls.Add(Me.HT180, 16, 22)
        Me.TableLayoutPanel3.Controls.Add(Me.HT179, 15, 22)
        Me.TableLayoutPanel3.Controls.Add(Me.HT178, 14, 22)
        Me.TableLayoutPanel3.Controls.Add(Me.HT177, 13, 22)
        Me.TableLayoutPanel3.Controls.Add(Me.HT176, 12, 22)
        Me.TableLayoutPanel3.Controls.Add(Me.HT175, 11, 22)
        Me.TableLayoutPanel3.Controls.Add(Me.TextBox189, 10, 22)
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
    End Sub

End Class
