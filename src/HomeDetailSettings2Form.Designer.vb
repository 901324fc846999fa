<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class HomeDetailSettings2Form
    Inherits System.Windows.Forms.Form

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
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

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TextBox19 = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.TextBox4 = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.TextBox5 = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.CheckBox4 = New System.Windows.Forms.CheckBox()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.RadioButton9 = New System.Windows.Forms.RadioButton()
        Me.RadioButton10 = New System.Windows.Forms.RadioButton()
        Me.RadioButton3 = New System.Windows.Forms.RadioButton()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.RadioButton1 = New System.Windows.Forms.RadioButton()
        Me.RadioButton2 = New System.Windows.Forms.RadioButton()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.RadioButton6 = New System.Windows.Forms.RadioButton()
        Me.RadioButton5 = New System.Windows.Forms.RadioButton()
        Me.RadioButton4 = New System.Windows.Forms.RadioButton()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.RadioButton7 = New System.Windows.Forms.RadioButton()
        Me.RadioButton8 = New System.Windows.Forms.RadioButton()
        Me.Panel8 = New System.Windows.Forms.Panel()
        Me.RadioButton12 = New System.Windows.Forms.RadioButton()
        Me.RadioButton11 = New System.Windows.Forms.RadioButton()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.CheckBox7 = New System.Windows.Forms.CheckBox()
        Me.Panel14 = New System.Windows.Forms.Panel()
        Me.RadioButton24 = New System.Windows.Forms.RadioButton()
        Me.RadioButton25 = New System.Windows.Forms.RadioButton()
        Me.Panel15 = New System.Windows.Forms.Panel()
        Me.RadioButton22 = New System.Windows.Forms.RadioButton()
        Me.RadioButton21 = New System.Windows.Forms.RadioButton()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.TextBox49 = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.TextBox50 = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.TextBox51 = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.TextBox56 = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.TextBox55 = New System.Windows.Forms.TextBox()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.Panel7 = New System.Windows.Forms.Panel()
        Me.Panel16 = New System.Windows.Forms.Panel()
        Me.RadioButton27 = New System.Windows.Forms.RadioButton()
        Me.RadioButton34 = New System.Windows.Forms.RadioButton()
        Me.Panel17 = New System.Windows.Forms.Panel()
        Me.RadioButton23 = New System.Windows.Forms.RadioButton()
        Me.RadioButton26 = New System.Windows.Forms.RadioButton()
        Me.RadioButton38 = New System.Windows.Forms.RadioButton()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.TextBox42 = New System.Windows.Forms.TextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.TextBox41 = New System.Windows.Forms.TextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.TextBox20 = New System.Windows.Forms.TextBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.TextBox22 = New System.Windows.Forms.TextBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.TextBox24 = New System.Windows.Forms.TextBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.TextBox23 = New System.Windows.Forms.TextBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.TextBox76 = New System.Windows.Forms.TextBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.TextBox77 = New System.Windows.Forms.TextBox()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.TextBox44 = New System.Windows.Forms.TextBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.TextBox43 = New System.Windows.Forms.TextBox()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.TextBox30 = New System.Windows.Forms.TextBox()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.TextBox31 = New System.Windows.Forms.TextBox()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.TextBox26 = New System.Windows.Forms.TextBox()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.TextBox27 = New System.Windows.Forms.TextBox()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.TextBox25 = New System.Windows.Forms.TextBox()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.TextBox75 = New System.Windows.Forms.TextBox()
        Me.Panel18 = New System.Windows.Forms.Panel()
        Me.RadioButton44 = New System.Windows.Forms.RadioButton()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.Panel10 = New System.Windows.Forms.Panel()
        Me.Panel19 = New System.Windows.Forms.Panel()
        Me.RadioButton45 = New System.Windows.Forms.RadioButton()
        Me.RadioButton47 = New System.Windows.Forms.RadioButton()
        Me.Panel20 = New System.Windows.Forms.Panel()
        Me.RadioButton48 = New System.Windows.Forms.RadioButton()
        Me.RadioButton49 = New System.Windows.Forms.RadioButton()
        Me.RadioButton50 = New System.Windows.Forms.RadioButton()
        Me.Panel21 = New System.Windows.Forms.Panel()
        Me.RadioButton29 = New System.Windows.Forms.RadioButton()
        Me.RadioButton30 = New System.Windows.Forms.RadioButton()
        Me.RadioButton36 = New System.Windows.Forms.RadioButton()
        Me.Panel23 = New System.Windows.Forms.Panel()
        Me.RadioButton55 = New System.Windows.Forms.RadioButton()
        Me.RadioButton56 = New System.Windows.Forms.RadioButton()
        Me.Panel24 = New System.Windows.Forms.Panel()
        Me.RadioButton33 = New System.Windows.Forms.RadioButton()
        Me.RadioButton32 = New System.Windows.Forms.RadioButton()
        Me.RadioButton31 = New System.Windows.Forms.RadioButton()
        Me.Panel25 = New System.Windows.Forms.Panel()
        Me.RadioButton54 = New System.Windows.Forms.RadioButton()
        Me.RadioButton63 = New System.Windows.Forms.RadioButton()
        Me.RadioButton64 = New System.Windows.Forms.RadioButton()
        Me.CheckBox8 = New System.Windows.Forms.CheckBox()
        Me.Panel26 = New System.Windows.Forms.Panel()
        Me.RadioButton35 = New System.Windows.Forms.RadioButton()
        Me.TabPage4 = New System.Windows.Forms.TabPage()
        Me.Panel22 = New System.Windows.Forms.Panel()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.TextBox9 = New System.Windows.Forms.TextBox()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.TextBox10 = New System.Windows.Forms.TextBox()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.TextBox12 = New System.Windows.Forms.TextBox()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.TextBox193 = New System.Windows.Forms.TextBox()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.TextBox194 = New System.Windows.Forms.TextBox()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.TextBox78 = New System.Windows.Forms.TextBox()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.TextBox79 = New System.Windows.Forms.TextBox()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.TextBox18 = New System.Windows.Forms.TextBox()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.TextBox88 = New System.Windows.Forms.TextBox()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.TextBox86 = New System.Windows.Forms.TextBox()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.TextBox84 = New System.Windows.Forms.TextBox()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.TextBox208 = New System.Windows.Forms.TextBox()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.TextBox209 = New System.Windows.Forms.TextBox()
        Me.Label164 = New System.Windows.Forms.Label()
        Me.TextBox21 = New System.Windows.Forms.TextBox()
        Me.Label165 = New System.Windows.Forms.Label()
        Me.Label166 = New System.Windows.Forms.Label()
        Me.Label167 = New System.Windows.Forms.Label()
        Me.Label168 = New System.Windows.Forms.Label()
        Me.Label169 = New System.Windows.Forms.Label()
        Me.Label170 = New System.Windows.Forms.Label()
        Me.Label171 = New System.Windows.Forms.Label()
        Me.Label172 = New System.Windows.Forms.Label()
        Me.Label173 = New System.Windows.Forms.Label()
        Me.Label174 = New System.Windows.Forms.Label()
        Me.Label175 = New System.Windows.Forms.Label()
        Me.Label176 = New System.Windows.Forms.Label()
        Me.Label177 = New System.Windows.Forms.Label()
        Me.TextBox17 = New System.Windows.Forms.TextBox()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.TextBox87 = New System.Windows.Forms.TextBox()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.TextBox83 = New System.Windows.Forms.TextBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.TabPage5 = New System.Windows.Forms.TabPage()
        Me.Panel29 = New System.Windows.Forms.Panel()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.TextBox8 = New System.Windows.Forms.TextBox()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.TextBox7 = New System.Windows.Forms.TextBox()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.TextBox6 = New System.Windows.Forms.TextBox()
        Me.CheckBox2 = New System.Windows.Forms.CheckBox()
        Me.CheckBox3 = New System.Windows.Forms.CheckBox()
        Me.CheckBox5 = New System.Windows.Forms.CheckBox()
        Me.CheckBox6 = New System.Windows.Forms.CheckBox()
        Me.Panel9 = New System.Windows.Forms.Panel()
        Me.RadioButton17 = New System.Windows.Forms.RadioButton()
        Me.RadioButton18 = New System.Windows.Forms.RadioButton()
        Me.Panel11 = New System.Windows.Forms.Panel()
        Me.RadioButton15 = New System.Windows.Forms.RadioButton()
        Me.RadioButton16 = New System.Windows.Forms.RadioButton()
        Me.Panel12 = New System.Windows.Forms.Panel()
        Me.RadioButton13 = New System.Windows.Forms.RadioButton()
        Me.RadioButton14 = New System.Windows.Forms.RadioButton()
        Me.Panel13 = New System.Windows.Forms.Panel()
        Me.RadioButton19 = New System.Windows.Forms.RadioButton()
        Me.RadioButton20 = New System.Windows.Forms.RadioButton()
        Me.TabPage6 = New System.Windows.Forms.TabPage()
        Me.Panel38 = New System.Windows.Forms.Panel()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.TextBox38 = New System.Windows.Forms.TextBox()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.TextBox40 = New System.Windows.Forms.TextBox()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.TextBox34 = New System.Windows.Forms.TextBox()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.TextBox39 = New System.Windows.Forms.TextBox()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.TextBox28 = New System.Windows.Forms.TextBox()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.TextBox29 = New System.Windows.Forms.TextBox()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.TextBox32 = New System.Windows.Forms.TextBox()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.TextBox33 = New System.Windows.Forms.TextBox()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.TextBox37 = New System.Windows.Forms.TextBox()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.TextBox35 = New System.Windows.Forms.TextBox()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.TextBox36 = New System.Windows.Forms.TextBox()
        Me.Label57 = New System.Windows.Forms.Label()
        Me.TextBox53 = New System.Windows.Forms.TextBox()
        Me.Label58 = New System.Windows.Forms.Label()
        Me.TextBox54 = New System.Windows.Forms.TextBox()
        Me.Label59 = New System.Windows.Forms.Label()
        Me.TextBox52 = New System.Windows.Forms.TextBox()
        Me.Label60 = New System.Windows.Forms.Label()
        Me.TextBox57 = New System.Windows.Forms.TextBox()
        Me.Label61 = New System.Windows.Forms.Label()
        Me.TextBox72 = New System.Windows.Forms.TextBox()
        Me.Label62 = New System.Windows.Forms.Label()
        Me.TextBox71 = New System.Windows.Forms.TextBox()
        Me.TabPage7 = New System.Windows.Forms.TabPage()
        Me.Panel65 = New System.Windows.Forms.Panel()
        Me.Label63 = New System.Windows.Forms.Label()
        Me.TextBox169 = New System.Windows.Forms.TextBox()
        Me.Label64 = New System.Windows.Forms.Label()
        Me.TextBox168 = New System.Windows.Forms.TextBox()
        Me.Label65 = New System.Windows.Forms.Label()
        Me.TextBox167 = New System.Windows.Forms.TextBox()
        Me.Label66 = New System.Windows.Forms.Label()
        Me.TextBox166 = New System.Windows.Forms.TextBox()
        Me.Label67 = New System.Windows.Forms.Label()
        Me.TextBox165 = New System.Windows.Forms.TextBox()
        Me.Label68 = New System.Windows.Forms.Label()
        Me.TextBox163 = New System.Windows.Forms.TextBox()
        Me.Label69 = New System.Windows.Forms.Label()
        Me.TextBox188 = New System.Windows.Forms.TextBox()
        Me.Label70 = New System.Windows.Forms.Label()
        Me.TextBox187 = New System.Windows.Forms.TextBox()
        Me.Label71 = New System.Windows.Forms.Label()
        Me.TextBox164 = New System.Windows.Forms.TextBox()
        Me.Label72 = New System.Windows.Forms.Label()
        Me.TextBox162 = New System.Windows.Forms.TextBox()
        Me.Label73 = New System.Windows.Forms.Label()
        Me.TextBox186 = New System.Windows.Forms.TextBox()
        Me.Label74 = New System.Windows.Forms.Label()
        Me.TextBox184 = New System.Windows.Forms.TextBox()
        Me.Label75 = New System.Windows.Forms.Label()
        Me.TextBox185 = New System.Windows.Forms.TextBox()
        Me.Label76 = New System.Windows.Forms.Label()
        Me.TextBox183 = New System.Windows.Forms.TextBox()
        Me.Label77 = New System.Windows.Forms.Label()
        Me.TextBox179 = New System.Windows.Forms.TextBox()
        Me.Label78 = New System.Windows.Forms.Label()
        Me.TextBox181 = New System.Windows.Forms.TextBox()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.TabPage8 = New System.Windows.Forms.TabPage()
        Me.Panel45 = New System.Windows.Forms.Panel()
        Me.Label79 = New System.Windows.Forms.Label()
        Me.TextBox89 = New System.Windows.Forms.TextBox()
        Me.Label80 = New System.Windows.Forms.Label()
        Me.TextBox90 = New System.Windows.Forms.TextBox()
        Me.Label81 = New System.Windows.Forms.Label()
        Me.TextBox91 = New System.Windows.Forms.TextBox()
        Me.Label82 = New System.Windows.Forms.Label()
        Me.TextBox92 = New System.Windows.Forms.TextBox()
        Me.Label83 = New System.Windows.Forms.Label()
        Me.TextBox111 = New System.Windows.Forms.TextBox()
        Me.Label84 = New System.Windows.Forms.Label()
        Me.TextBox112 = New System.Windows.Forms.TextBox()
        Me.Label85 = New System.Windows.Forms.Label()
        Me.TextBox120 = New System.Windows.Forms.TextBox()
        Me.Label86 = New System.Windows.Forms.Label()
        Me.TextBox121 = New System.Windows.Forms.TextBox()
        Me.Label87 = New System.Windows.Forms.Label()
        Me.TextBox122 = New System.Windows.Forms.TextBox()
        Me.Label88 = New System.Windows.Forms.Label()
        Me.TextBox123 = New System.Windows.Forms.TextBox()
        Me.Label89 = New System.Windows.Forms.Label()
        Me.TextBox124 = New System.Windows.Forms.TextBox()
        Me.Label90 = New System.Windows.Forms.Label()
        Me.TextBox125 = New System.Windows.Forms.TextBox()
        Me.Label91 = New System.Windows.Forms.Label()
        Me.TextBox126 = New System.Windows.Forms.TextBox()
        Me.Label92 = New System.Windows.Forms.Label()
        Me.TextBox127 = New System.Windows.Forms.TextBox()
        Me.Label93 = New System.Windows.Forms.Label()
        Me.TextBox128 = New System.Windows.Forms.TextBox()
        Me.Label94 = New System.Windows.Forms.Label()
        Me.TextBox129 = New System.Windows.Forms.TextBox()
        Me.Label95 = New System.Windows.Forms.Label()
        Me.TextBox130 = New System.Windows.Forms.TextBox()
        Me.Label96 = New System.Windows.Forms.Label()
        Me.TextBox131 = New System.Windows.Forms.TextBox()
        Me.Label97 = New System.Windows.Forms.Label()
        Me.TextBox132 = New System.Windows.Forms.TextBox()
        Me.Label98 = New System.Windows.Forms.Label()
        Me.TextBox133 = New System.Windows.Forms.TextBox()
        Me.Label99 = New System.Windows.Forms.Label()
        Me.TextBox134 = New System.Windows.Forms.TextBox()
        Me.Label100 = New System.Windows.Forms.Label()
        Me.TextBox135 = New System.Windows.Forms.TextBox()
        Me.Label101 = New System.Windows.Forms.Label()
        Me.TextBox136 = New System.Windows.Forms.TextBox()
        Me.Label102 = New System.Windows.Forms.Label()
        Me.TextBox137 = New System.Windows.Forms.TextBox()
        Me.Label103 = New System.Windows.Forms.Label()
        Me.TextBox138 = New System.Windows.Forms.TextBox()
        Me.Label104 = New System.Windows.Forms.Label()
        Me.TextBox139 = New System.Windows.Forms.TextBox()
        Me.Label105 = New System.Windows.Forms.Label()
        Me.TextBox140 = New System.Windows.Forms.TextBox()
        Me.Label106 = New System.Windows.Forms.Label()
        Me.TextBox141 = New System.Windows.Forms.TextBox()
        Me.TabPage9 = New System.Windows.Forms.TabPage()
        Me.TabPage10 = New System.Windows.Forms.TabPage()
        Me.Panel43 = New System.Windows.Forms.Panel()
        Me.Label107 = New System.Windows.Forms.Label()
        Me.TextBox58 = New System.Windows.Forms.TextBox()
        Me.Label108 = New System.Windows.Forms.Label()
        Me.TextBox59 = New System.Windows.Forms.TextBox()
        Me.Label109 = New System.Windows.Forms.Label()
        Me.TextBox60 = New System.Windows.Forms.TextBox()
        Me.Label110 = New System.Windows.Forms.Label()
        Me.TextBox61 = New System.Windows.Forms.TextBox()
        Me.Label111 = New System.Windows.Forms.Label()
        Me.TextBox62 = New System.Windows.Forms.TextBox()
        Me.Label112 = New System.Windows.Forms.Label()
        Me.TextBox63 = New System.Windows.Forms.TextBox()
        Me.Label113 = New System.Windows.Forms.Label()
        Me.TextBox64 = New System.Windows.Forms.TextBox()
        Me.Label114 = New System.Windows.Forms.Label()
        Me.TextBox65 = New System.Windows.Forms.TextBox()
        Me.Label115 = New System.Windows.Forms.Label()
        Me.TextBox66 = New System.Windows.Forms.TextBox()
        Me.Label116 = New System.Windows.Forms.Label()
        Me.TextBox67 = New System.Windows.Forms.TextBox()
        Me.Label117 = New System.Windows.Forms.Label()
        Me.TextBox68 = New System.Windows.Forms.TextBox()
        Me.Label118 = New System.Windows.Forms.Label()
        Me.TextBox69 = New System.Windows.Forms.TextBox()
        Me.Label119 = New System.Windows.Forms.Label()
        Me.TextBox73 = New System.Windows.Forms.TextBox()
        Me.Label120 = New System.Windows.Forms.Label()
        Me.TextBox74 = New System.Windows.Forms.TextBox()
        Me.TabPage11 = New System.Windows.Forms.TabPage()
        Me.Panel59 = New System.Windows.Forms.Panel()
        Me.Label121 = New System.Windows.Forms.Label()
        Me.TextBox148 = New System.Windows.Forms.TextBox()
        Me.Label122 = New System.Windows.Forms.Label()
        Me.TextBox149 = New System.Windows.Forms.TextBox()
        Me.Label123 = New System.Windows.Forms.Label()
        Me.TextBox150 = New System.Windows.Forms.TextBox()
        Me.Label124 = New System.Windows.Forms.Label()
        Me.TextBox151 = New System.Windows.Forms.TextBox()
        Me.Label125 = New System.Windows.Forms.Label()
        Me.TextBox152 = New System.Windows.Forms.TextBox()
        Me.Label126 = New System.Windows.Forms.Label()
        Me.TextBox153 = New System.Windows.Forms.TextBox()
        Me.Label127 = New System.Windows.Forms.Label()
        Me.TextBox154 = New System.Windows.Forms.TextBox()
        Me.Label128 = New System.Windows.Forms.Label()
        Me.TextBox155 = New System.Windows.Forms.TextBox()
        Me.Label129 = New System.Windows.Forms.Label()
        Me.TextBox156 = New System.Windows.Forms.TextBox()
        Me.Label130 = New System.Windows.Forms.Label()
        Me.TextBox157 = New System.Windows.Forms.TextBox()
        Me.Label131 = New System.Windows.Forms.Label()
        Me.TextBox158 = New System.Windows.Forms.TextBox()
        Me.Label132 = New System.Windows.Forms.Label()
        Me.TextBox159 = New System.Windows.Forms.TextBox()
        Me.TabPage12 = New System.Windows.Forms.TabPage()
        Me.TabPage13 = New System.Windows.Forms.TabPage()
        Me.TabPage14 = New System.Windows.Forms.TabPage()
        Me.Panel62 = New System.Windows.Forms.Panel()
        Me.Panel27 = New System.Windows.Forms.Panel()
        Me.RadioButton51 = New System.Windows.Forms.RadioButton()
        Me.RadioButton52 = New System.Windows.Forms.RadioButton()
        Me.RadioButton53 = New System.Windows.Forms.RadioButton()
        Me.Label133 = New System.Windows.Forms.Label()
        Me.TextBox171 = New System.Windows.Forms.TextBox()
        Me.Label134 = New System.Windows.Forms.Label()
        Me.TextBox172 = New System.Windows.Forms.TextBox()
        Me.Label135 = New System.Windows.Forms.Label()
        Me.TextBox174 = New System.Windows.Forms.TextBox()
        Me.Label136 = New System.Windows.Forms.Label()
        Me.TextBox173 = New System.Windows.Forms.TextBox()
        Me.Label137 = New System.Windows.Forms.Label()
        Me.TextBox170 = New System.Windows.Forms.TextBox()
        Me.Label138 = New System.Windows.Forms.Label()
        Me.TextBox175 = New System.Windows.Forms.TextBox()
        Me.Label139 = New System.Windows.Forms.Label()
        Me.TextBox177 = New System.Windows.Forms.TextBox()
        Me.Label140 = New System.Windows.Forms.Label()
        Me.TextBox176 = New System.Windows.Forms.TextBox()
        Me.Label141 = New System.Windows.Forms.Label()
        Me.TextBox178 = New System.Windows.Forms.TextBox()
        Me.TabPage15 = New System.Windows.Forms.TabPage()
        Me.Panel28 = New System.Windows.Forms.Panel()
        Me.RadioButton28 = New System.Windows.Forms.RadioButton()
        Me.RadioButton39 = New System.Windows.Forms.RadioButton()
        Me.RadioButton40 = New System.Windows.Forms.RadioButton()
        Me.RadioButton42 = New System.Windows.Forms.RadioButton()
        Me.RadioButton41 = New System.Windows.Forms.RadioButton()
        Me.CheckBox9 = New System.Windows.Forms.CheckBox()
        Me.CheckBox10 = New System.Windows.Forms.CheckBox()
        Me.CheckBox11 = New System.Windows.Forms.CheckBox()
        Me.CheckBox12 = New System.Windows.Forms.CheckBox()
        Me.Panel30 = New System.Windows.Forms.Panel()
        Me.RadioButton57 = New System.Windows.Forms.RadioButton()
        Me.RadioButton58 = New System.Windows.Forms.RadioButton()
        Me.Panel31 = New System.Windows.Forms.Panel()
        Me.RadioButton59 = New System.Windows.Forms.RadioButton()
        Me.RadioButton60 = New System.Windows.Forms.RadioButton()
        Me.Panel32 = New System.Windows.Forms.Panel()
        Me.RadioButton65 = New System.Windows.Forms.RadioButton()
        Me.RadioButton66 = New System.Windows.Forms.RadioButton()
        Me.Panel33 = New System.Windows.Forms.Panel()
        Me.RadioButton37 = New System.Windows.Forms.RadioButton()
        Me.Label142 = New System.Windows.Forms.Label()
        Me.TextBox70 = New System.Windows.Forms.TextBox()
        Me.Label143 = New System.Windows.Forms.Label()
        Me.TextBox16 = New System.Windows.Forms.TextBox()
        Me.Label144 = New System.Windows.Forms.Label()
        Me.TextBox93 = New System.Windows.Forms.TextBox()
        Me.Label145 = New System.Windows.Forms.Label()
        Me.TextBox106 = New System.Windows.Forms.TextBox()
        Me.TabPage16 = New System.Windows.Forms.TabPage()
        Me.TabPage17 = New System.Windows.Forms.TabPage()
        Me.Label146 = New System.Windows.Forms.Label()
        Me.TextBox108 = New System.Windows.Forms.TextBox()
        Me.Label147 = New System.Windows.Forms.Label()
        Me.TextBox110 = New System.Windows.Forms.TextBox()
        Me.Label148 = New System.Windows.Forms.Label()
        Me.TextBox144 = New System.Windows.Forms.TextBox()
        Me.Label149 = New System.Windows.Forms.Label()
        Me.TextBox142 = New System.Windows.Forms.TextBox()
        Me.Label150 = New System.Windows.Forms.Label()
        Me.TextBox97 = New System.Windows.Forms.TextBox()
        Me.Label151 = New System.Windows.Forms.Label()
        Me.TextBox98 = New System.Windows.Forms.TextBox()
        Me.Label152 = New System.Windows.Forms.Label()
        Me.TextBox180 = New System.Windows.Forms.TextBox()
        Me.Label153 = New System.Windows.Forms.Label()
        Me.TextBox182 = New System.Windows.Forms.TextBox()
        Me.Label154 = New System.Windows.Forms.Label()
        Me.TextBox207 = New System.Windows.Forms.TextBox()
        Me.Label155 = New System.Windows.Forms.Label()
        Me.TextBox198 = New System.Windows.Forms.TextBox()
        Me.Label156 = New System.Windows.Forms.Label()
        Me.TextBox206 = New System.Windows.Forms.TextBox()
        Me.Label157 = New System.Windows.Forms.Label()
        Me.TextBox197 = New System.Windows.Forms.TextBox()
        Me.Label158 = New System.Windows.Forms.Label()
        Me.TextBox190 = New System.Windows.Forms.TextBox()
        Me.Label159 = New System.Windows.Forms.Label()
        Me.TextBox200 = New System.Windows.Forms.TextBox()
        Me.Label160 = New System.Windows.Forms.Label()
        Me.TextBox192 = New System.Windows.Forms.TextBox()
        Me.Label161 = New System.Windows.Forms.Label()
        Me.TextBox202 = New System.Windows.Forms.TextBox()
        Me.Label162 = New System.Windows.Forms.Label()
        Me.TextBox189 = New System.Windows.Forms.TextBox()
        Me.Label163 = New System.Windows.Forms.Label()
        Me.TextBox199 = New System.Windows.Forms.TextBox()
        Me.TabPage18 = New System.Windows.Forms.TabPage()
        Me.TabPage19 = New System.Windows.Forms.TabPage()
        Me.TabPage20 = New System.Windows.Forms.TabPage()
        Me.TabPage21 = New System.Windows.Forms.TabPage()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.Panel6.SuspendLayout()
        Me.Panel8.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.Panel14.SuspendLayout()
        Me.Panel15.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.Panel7.SuspendLayout()
        Me.Panel16.SuspendLayout()
        Me.Panel17.SuspendLayout()
        Me.Panel18.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        Me.Panel10.SuspendLayout()
        Me.Panel19.SuspendLayout()
        Me.Panel20.SuspendLayout()
        Me.Panel21.SuspendLayout()
        Me.Panel23.SuspendLayout()
        Me.Panel24.SuspendLayout()
        Me.Panel25.SuspendLayout()
        Me.Panel26.SuspendLayout()
        Me.TabPage5.SuspendLayout()
        Me.Panel22.SuspendLayout()
        Me.TabPage6.SuspendLayout()
        Me.Panel29.SuspendLayout()
        Me.Panel9.SuspendLayout()
        Me.Panel11.SuspendLayout()
        Me.Panel12.SuspendLayout()
        Me.Panel13.SuspendLayout()
        Me.TabPage7.SuspendLayout()
        Me.Panel38.SuspendLayout()
        Me.TabPage8.SuspendLayout()
        Me.Panel65.SuspendLayout()
        Me.TabPage9.SuspendLayout()
        Me.Panel45.SuspendLayout()
        Me.TabPage10.SuspendLayout()
        Me.TabPage11.SuspendLayout()
        Me.Panel43.SuspendLayout()
        Me.TabPage12.SuspendLayout()
        Me.Panel59.SuspendLayout()
        Me.TabPage13.SuspendLayout()
        Me.TabPage14.SuspendLayout()
        Me.TabPage15.SuspendLayout()
        Me.Panel62.SuspendLayout()
        Me.Panel27.SuspendLayout()
        Me.TabPage16.SuspendLayout()
        Me.Panel28.SuspendLayout()
        Me.Panel30.SuspendLayout()
        Me.Panel31.SuspendLayout()
        Me.Panel32.SuspendLayout()
        Me.Panel33.SuspendLayout()
        Me.TabPage17.SuspendLayout()
        Me.TabPage18.SuspendLayout()
        Me.TabPage19.SuspendLayout()
        Me.TabPage20.SuspendLayout()
        Me.TabPage21.SuspendLayout()
        Me.SuspendLayout()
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
        Me.TabControl1.Controls.Add(Me.TabPage10)
        Me.TabControl1.Controls.Add(Me.TabPage11)
        Me.TabControl1.Controls.Add(Me.TabPage12)
        Me.TabControl1.Controls.Add(Me.TabPage13)
        Me.TabControl1.Controls.Add(Me.TabPage14)
        Me.TabControl1.Controls.Add(Me.TabPage15)
        Me.TabControl1.Controls.Add(Me.TabPage16)
        Me.TabControl1.Controls.Add(Me.TabPage17)
        Me.TabControl1.Controls.Add(Me.TabPage18)
        Me.TabControl1.Controls.Add(Me.TabPage19)
        Me.TabControl1.Controls.Add(Me.TabPage20)
        Me.TabControl1.Controls.Add(Me.TabPage21)
        Me.TabControl1.Location = New System.Drawing.Point(0, 0)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(1300, 700)
        Me.TabControl1.TabIndex = 0
        '
        'Label1
        '
        Me.Label1.AutoSize = False
        Me.Label1.Location = New System.Drawing.Point(4, 6)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(210, 16)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "速度倍率係数"
        '
        'TextBox3
        '
        Me.TextBox3.Location = New System.Drawing.Point(219, 4)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(110, 19)
        Me.TextBox3.TabIndex = 2
        Me.TextBox3.Text = "1"
        '
        'Label2
        '
        Me.Label2.AutoSize = False
        Me.Label2.Location = New System.Drawing.Point(4, 28)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(210, 16)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "すべり率倍率係数"
        '
        'TextBox19
        '
        Me.TextBox19.Location = New System.Drawing.Point(219, 26)
        Me.TextBox19.Name = "TextBox19"
        Me.TextBox19.Size = New System.Drawing.Size(110, 19)
        Me.TextBox19.TabIndex = 4
        Me.TextBox19.Text = "1"
        '
        'Label3
        '
        Me.Label3.AutoSize = False
        Me.Label3.Location = New System.Drawing.Point(4, 50)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(210, 16)
        Me.Label3.TabIndex = 5
        Me.Label3.Text = "曲率倍率"
        '
        'TextBox2
        '
        Me.TextBox2.Location = New System.Drawing.Point(219, 48)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(110, 19)
        Me.TextBox2.TabIndex = 6
        Me.TextBox2.Text = "1"
        '
        'Label4
        '
        Me.Label4.AutoSize = False
        Me.Label4.Location = New System.Drawing.Point(4, 72)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(210, 16)
        Me.Label4.TabIndex = 7
        Me.Label4.Text = "曲率方向"
        '
        'TextBox4
        '
        Me.TextBox4.Location = New System.Drawing.Point(219, 70)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New System.Drawing.Size(110, 19)
        Me.TextBox4.TabIndex = 8
        Me.TextBox4.Text = "1"
        '
        'Label5
        '
        Me.Label5.AutoSize = False
        Me.Label5.Location = New System.Drawing.Point(4, 94)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(210, 16)
        Me.Label5.TabIndex = 9
        Me.Label5.Text = "曲率分割倍率"
        '
        'TextBox5
        '
        Me.TextBox5.Location = New System.Drawing.Point(219, 92)
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New System.Drawing.Size(110, 19)
        Me.TextBox5.TabIndex = 10
        Me.TextBox5.Text = "1"
        '
        'Label6
        '
        Me.Label6.AutoSize = False
        Me.Label6.Location = New System.Drawing.Point(4, 116)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(210, 16)
        Me.Label6.TabIndex = 11
        Me.Label6.Text = "速度表示数"
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(219, 114)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(110, 19)
        Me.TextBox1.TabIndex = 12
        Me.TextBox1.Text = "10"
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.Location = New System.Drawing.Point(4, 136)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(310, 16)
        Me.CheckBox1.TabIndex = 13
        Me.CheckBox1.Text = "同時解析：会線（曲率）"
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'CheckBox4
        '
        Me.CheckBox4.AutoSize = True
        Me.CheckBox4.Location = New System.Drawing.Point(4, 158)
        Me.CheckBox4.Name = "CheckBox4"
        Me.CheckBox4.Size = New System.Drawing.Size(310, 16)
        Me.CheckBox4.TabIndex = 14
        Me.CheckBox4.Text = "同時解析：会線（速度）"
        Me.CheckBox4.UseVisualStyleBackColor = True
        '
        'RadioButton9
        '
        Me.RadioButton9.Checked = True
        Me.RadioButton9.AutoSize = True
        Me.RadioButton9.Location = New System.Drawing.Point(4, 4)
        Me.RadioButton9.Name = "RadioButton9"
        Me.RadioButton9.Size = New System.Drawing.Size(310, 16)
        Me.RadioButton9.TabIndex = 15
        Me.RadioButton9.Text = "速度１"
        Me.RadioButton9.UseVisualStyleBackColor = True
        '
        'RadioButton10
        '
        Me.RadioButton10.AutoSize = True
        Me.RadioButton10.Location = New System.Drawing.Point(4, 26)
        Me.RadioButton10.Name = "RadioButton10"
        Me.RadioButton10.Size = New System.Drawing.Size(310, 16)
        Me.RadioButton10.TabIndex = 16
        Me.RadioButton10.Text = "速度２"
        Me.RadioButton10.UseVisualStyleBackColor = True
        '
        'RadioButton3
        '
        Me.RadioButton3.AutoSize = True
        Me.RadioButton3.Location = New System.Drawing.Point(4, 48)
        Me.RadioButton3.Name = "RadioButton3"
        Me.RadioButton3.Size = New System.Drawing.Size(310, 16)
        Me.RadioButton3.TabIndex = 17
        Me.RadioButton3.Text = "相対速度"
        Me.RadioButton3.UseVisualStyleBackColor = True
        '
        'Panel2
        '
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Controls.Add(Me.RadioButton9)
        Me.Panel2.Controls.Add(Me.RadioButton10)
        Me.Panel2.Controls.Add(Me.RadioButton3)
        Me.Panel2.Location = New System.Drawing.Point(4, 198)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(320, 74)
        Me.Panel2.TabIndex = 18
        '
        'RadioButton1
        '
        Me.RadioButton1.AutoSize = True
        Me.RadioButton1.Location = New System.Drawing.Point(4, 4)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(310, 16)
        Me.RadioButton1.TabIndex = 19
        Me.RadioButton1.Text = "設計基準点"
        Me.RadioButton1.UseVisualStyleBackColor = True
        '
        'RadioButton2
        '
        Me.RadioButton2.Checked = True
        Me.RadioButton2.AutoSize = True
        Me.RadioButton2.Location = New System.Drawing.Point(4, 26)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Size = New System.Drawing.Size(310, 16)
        Me.RadioButton2.TabIndex = 20
        Me.RadioButton2.Text = "会線"
        Me.RadioButton2.UseVisualStyleBackColor = True
        '
        'Panel4
        '
        Me.Panel4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel4.Controls.Add(Me.RadioButton1)
        Me.Panel4.Controls.Add(Me.RadioButton2)
        Me.Panel4.Location = New System.Drawing.Point(4, 296)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(320, 52)
        Me.Panel4.TabIndex = 21
        '
        'RadioButton6
        '
        Me.RadioButton6.Checked = True
        Me.RadioButton6.AutoSize = True
        Me.RadioButton6.Location = New System.Drawing.Point(4, 4)
        Me.RadioButton6.Name = "RadioButton6"
        Me.RadioButton6.Size = New System.Drawing.Size(310, 16)
        Me.RadioButton6.TabIndex = 22
        Me.RadioButton6.Text = "曲率１"
        Me.RadioButton6.UseVisualStyleBackColor = True
        '
        'RadioButton5
        '
        Me.RadioButton5.AutoSize = True
        Me.RadioButton5.Location = New System.Drawing.Point(4, 26)
        Me.RadioButton5.Name = "RadioButton5"
        Me.RadioButton5.Size = New System.Drawing.Size(310, 16)
        Me.RadioButton5.TabIndex = 23
        Me.RadioButton5.Text = "曲率２"
        Me.RadioButton5.UseVisualStyleBackColor = True
        '
        'RadioButton4
        '
        Me.RadioButton4.AutoSize = True
        Me.RadioButton4.Location = New System.Drawing.Point(4, 48)
        Me.RadioButton4.Name = "RadioButton4"
        Me.RadioButton4.Size = New System.Drawing.Size(310, 16)
        Me.RadioButton4.TabIndex = 24
        Me.RadioButton4.Text = "相対曲率"
        Me.RadioButton4.UseVisualStyleBackColor = True
        '
        'Panel5
        '
        Me.Panel5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel5.Controls.Add(Me.RadioButton6)
        Me.Panel5.Controls.Add(Me.RadioButton5)
        Me.Panel5.Controls.Add(Me.RadioButton4)
        Me.Panel5.Location = New System.Drawing.Point(4, 372)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(320, 74)
        Me.Panel5.TabIndex = 25
        '
        'RadioButton7
        '
        Me.RadioButton7.AutoSize = True
        Me.RadioButton7.Location = New System.Drawing.Point(4, 4)
        Me.RadioButton7.Name = "RadioButton7"
        Me.RadioButton7.Size = New System.Drawing.Size(310, 16)
        Me.RadioButton7.TabIndex = 26
        Me.RadioButton7.Text = "設計基準点"
        Me.RadioButton7.UseVisualStyleBackColor = True
        '
        'RadioButton8
        '
        Me.RadioButton8.Checked = True
        Me.RadioButton8.AutoSize = True
        Me.RadioButton8.Location = New System.Drawing.Point(4, 26)
        Me.RadioButton8.Name = "RadioButton8"
        Me.RadioButton8.Size = New System.Drawing.Size(310, 16)
        Me.RadioButton8.TabIndex = 27
        Me.RadioButton8.Text = "会線"
        Me.RadioButton8.UseVisualStyleBackColor = True
        '
        'Panel6
        '
        Me.Panel6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel6.Controls.Add(Me.RadioButton7)
        Me.Panel6.Controls.Add(Me.RadioButton8)
        Me.Panel6.Location = New System.Drawing.Point(4, 470)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(320, 52)
        Me.Panel6.TabIndex = 28
        '
        'RadioButton12
        '
        Me.RadioButton12.Checked = True
        Me.RadioButton12.AutoSize = True
        Me.RadioButton12.Location = New System.Drawing.Point(4, 4)
        Me.RadioButton12.Name = "RadioButton12"
        Me.RadioButton12.Size = New System.Drawing.Size(310, 16)
        Me.RadioButton12.TabIndex = 29
        Me.RadioButton12.Text = "0-360度"
        Me.RadioButton12.UseVisualStyleBackColor = True
        '
        'RadioButton11
        '
        Me.RadioButton11.AutoSize = True
        Me.RadioButton11.Location = New System.Drawing.Point(4, 26)
        Me.RadioButton11.Name = "RadioButton11"
        Me.RadioButton11.Size = New System.Drawing.Size(310, 16)
        Me.RadioButton11.TabIndex = 30
        Me.RadioButton11.Text = "任意"
        Me.RadioButton11.UseVisualStyleBackColor = True
        '
        'Panel8
        '
        Me.Panel8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel8.Controls.Add(Me.RadioButton12)
        Me.Panel8.Controls.Add(Me.RadioButton11)
        Me.Panel8.Location = New System.Drawing.Point(4, 546)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(320, 52)
        Me.Panel8.TabIndex = 31
        '
        'Label166
        '
        Me.Label166.AutoSize = False
        Me.Label166.Location = New System.Drawing.Point(4, 180)
        Me.Label166.Name = "Label166"
        Me.Label166.Size = New System.Drawing.Size(320, 16)
        Me.Label166.TabIndex = 465
        Me.Label166.Text = "速度選択"
        '
        'Label167
        '
        Me.Label167.AutoSize = False
        Me.Label167.Location = New System.Drawing.Point(4, 278)
        Me.Label167.Name = "Label167"
        Me.Label167.Size = New System.Drawing.Size(320, 16)
        Me.Label167.TabIndex = 466
        Me.Label167.Text = "場所選択（速度）"
        '
        'Label168
        '
        Me.Label168.AutoSize = False
        Me.Label168.Location = New System.Drawing.Point(4, 354)
        Me.Label168.Name = "Label168"
        Me.Label168.Size = New System.Drawing.Size(320, 16)
        Me.Label168.TabIndex = 467
        Me.Label168.Text = "曲率選択"
        '
        'Label169
        '
        Me.Label169.AutoSize = False
        Me.Label169.Location = New System.Drawing.Point(4, 452)
        Me.Label169.Name = "Label169"
        Me.Label169.Size = New System.Drawing.Size(320, 16)
        Me.Label169.TabIndex = 468
        Me.Label169.Text = "場所選択（曲率）"
        '
        'Label170
        '
        Me.Label170.AutoSize = False
        Me.Label170.Location = New System.Drawing.Point(4, 528)
        Me.Label170.Name = "Label170"
        Me.Label170.Size = New System.Drawing.Size(320, 16)
        Me.Label170.TabIndex = 469
        Me.Label170.Text = "方向選択"
        '
        'Panel3
        '
        Me.Panel3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel3.Controls.Add(Me.Label1)
        Me.Panel3.Controls.Add(Me.TextBox3)
        Me.Panel3.Controls.Add(Me.Label2)
        Me.Panel3.Controls.Add(Me.TextBox19)
        Me.Panel3.Controls.Add(Me.Label3)
        Me.Panel3.Controls.Add(Me.TextBox2)
        Me.Panel3.Controls.Add(Me.Label4)
        Me.Panel3.Controls.Add(Me.TextBox4)
        Me.Panel3.Controls.Add(Me.Label5)
        Me.Panel3.Controls.Add(Me.TextBox5)
        Me.Panel3.Controls.Add(Me.Label6)
        Me.Panel3.Controls.Add(Me.TextBox1)
        Me.Panel3.Controls.Add(Me.CheckBox1)
        Me.Panel3.Controls.Add(Me.CheckBox4)
        Me.Panel3.Controls.Add(Me.Label166)
        Me.Panel3.Controls.Add(Me.Panel2)
        Me.Panel3.Controls.Add(Me.Label167)
        Me.Panel3.Controls.Add(Me.Panel4)
        Me.Panel3.Controls.Add(Me.Label168)
        Me.Panel3.Controls.Add(Me.Panel5)
        Me.Panel3.Controls.Add(Me.Label169)
        Me.Panel3.Controls.Add(Me.Panel6)
        Me.Panel3.Controls.Add(Me.Label170)
        Me.Panel3.Controls.Add(Me.Panel8)
        Me.Panel3.Location = New System.Drawing.Point(6, 6)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(1280, 660)
        Me.Panel3.TabIndex = 32
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.Panel3)
        Me.TabPage1.AutoScroll = True
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Size = New System.Drawing.Size(1292, 674)
        Me.TabPage1.TabIndex = 33
        Me.TabPage1.Text = "表示倍率"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'CheckBox7
        '
        Me.CheckBox7.Checked = True
        Me.CheckBox7.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox7.AutoSize = True
        Me.CheckBox7.Location = New System.Drawing.Point(4, 4)
        Me.CheckBox7.Name = "CheckBox7"
        Me.CheckBox7.Size = New System.Drawing.Size(310, 16)
        Me.CheckBox7.TabIndex = 34
        Me.CheckBox7.Text = "同時解析：会線"
        Me.CheckBox7.UseVisualStyleBackColor = True
        '
        'RadioButton24
        '
        Me.RadioButton24.Checked = True
        Me.RadioButton24.AutoSize = True
        Me.RadioButton24.Location = New System.Drawing.Point(4, 4)
        Me.RadioButton24.Name = "RadioButton24"
        Me.RadioButton24.Size = New System.Drawing.Size(310, 16)
        Me.RadioButton24.TabIndex = 35
        Me.RadioButton24.Text = "すべり率１"
        Me.RadioButton24.UseVisualStyleBackColor = True
        '
        'RadioButton25
        '
        Me.RadioButton25.AutoSize = True
        Me.RadioButton25.Location = New System.Drawing.Point(4, 26)
        Me.RadioButton25.Name = "RadioButton25"
        Me.RadioButton25.Size = New System.Drawing.Size(310, 16)
        Me.RadioButton25.TabIndex = 36
        Me.RadioButton25.Text = "すべり率２"
        Me.RadioButton25.UseVisualStyleBackColor = True
        '
        'Panel14
        '
        Me.Panel14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel14.Controls.Add(Me.RadioButton24)
        Me.Panel14.Controls.Add(Me.RadioButton25)
        Me.Panel14.Location = New System.Drawing.Point(4, 44)
        Me.Panel14.Name = "Panel14"
        Me.Panel14.Size = New System.Drawing.Size(320, 52)
        Me.Panel14.TabIndex = 37
        '
        'RadioButton22
        '
        Me.RadioButton22.AutoSize = True
        Me.RadioButton22.Location = New System.Drawing.Point(4, 4)
        Me.RadioButton22.Name = "RadioButton22"
        Me.RadioButton22.Size = New System.Drawing.Size(310, 16)
        Me.RadioButton22.TabIndex = 38
        Me.RadioButton22.Text = "設計基準点"
        Me.RadioButton22.UseVisualStyleBackColor = True
        '
        'RadioButton21
        '
        Me.RadioButton21.Checked = True
        Me.RadioButton21.AutoSize = True
        Me.RadioButton21.Location = New System.Drawing.Point(4, 26)
        Me.RadioButton21.Name = "RadioButton21"
        Me.RadioButton21.Size = New System.Drawing.Size(310, 16)
        Me.RadioButton21.TabIndex = 39
        Me.RadioButton21.Text = "会線"
        Me.RadioButton21.UseVisualStyleBackColor = True
        '
        'Panel15
        '
        Me.Panel15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel15.Controls.Add(Me.RadioButton22)
        Me.Panel15.Controls.Add(Me.RadioButton21)
        Me.Panel15.Location = New System.Drawing.Point(4, 120)
        Me.Panel15.Name = "Panel15"
        Me.Panel15.Size = New System.Drawing.Size(320, 52)
        Me.Panel15.TabIndex = 40
        '
        'Label7
        '
        Me.Label7.AutoSize = False
        Me.Label7.Location = New System.Drawing.Point(4, 180)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(210, 16)
        Me.Label7.TabIndex = 41
        Me.Label7.Text = "接触点Y位置表示倍率"
        '
        'TextBox49
        '
        Me.TextBox49.Location = New System.Drawing.Point(219, 178)
        Me.TextBox49.Name = "TextBox49"
        Me.TextBox49.Size = New System.Drawing.Size(110, 19)
        Me.TextBox49.TabIndex = 42
        Me.TextBox49.Text = "1"
        '
        'Label8
        '
        Me.Label8.AutoSize = False
        Me.Label8.Location = New System.Drawing.Point(4, 202)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(210, 16)
        Me.Label8.TabIndex = 43
        Me.Label8.Text = "接触点X位置表示倍率"
        '
        'TextBox50
        '
        Me.TextBox50.Location = New System.Drawing.Point(219, 200)
        Me.TextBox50.Name = "TextBox50"
        Me.TextBox50.Size = New System.Drawing.Size(110, 19)
        Me.TextBox50.TabIndex = 44
        Me.TextBox50.Text = "1"
        '
        'Label9
        '
        Me.Label9.AutoSize = False
        Me.Label9.Location = New System.Drawing.Point(4, 224)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(210, 16)
        Me.Label9.TabIndex = 45
        Me.Label9.Text = "角速度比表示倍率"
        '
        'TextBox51
        '
        Me.TextBox51.Location = New System.Drawing.Point(219, 222)
        Me.TextBox51.Name = "TextBox51"
        Me.TextBox51.Size = New System.Drawing.Size(110, 19)
        Me.TextBox51.TabIndex = 46
        Me.TextBox51.Text = "1"
        '
        'Label10
        '
        Me.Label10.AutoSize = False
        Me.Label10.Location = New System.Drawing.Point(4, 246)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(210, 16)
        Me.Label10.TabIndex = 47
        Me.Label10.Text = "すべり率表示倍率"
        '
        'TextBox56
        '
        Me.TextBox56.Location = New System.Drawing.Point(219, 244)
        Me.TextBox56.Name = "TextBox56"
        Me.TextBox56.Size = New System.Drawing.Size(110, 19)
        Me.TextBox56.TabIndex = 48
        Me.TextBox56.Text = "1"
        '
        'Label11
        '
        Me.Label11.AutoSize = False
        Me.Label11.Location = New System.Drawing.Point(4, 268)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(210, 16)
        Me.Label11.TabIndex = 49
        Me.Label11.Text = "相対曲率表示倍率"
        '
        'TextBox55
        '
        Me.TextBox55.Location = New System.Drawing.Point(219, 266)
        Me.TextBox55.Name = "TextBox55"
        Me.TextBox55.Size = New System.Drawing.Size(110, 19)
        Me.TextBox55.TabIndex = 50
        Me.TextBox55.Text = "1"
        '
        'Label171
        '
        Me.Label171.AutoSize = False
        Me.Label171.Location = New System.Drawing.Point(4, 26)
        Me.Label171.Name = "Label171"
        Me.Label171.Size = New System.Drawing.Size(320, 16)
        Me.Label171.TabIndex = 470
        Me.Label171.Text = "すべり率選択"
        '
        'Label172
        '
        Me.Label172.AutoSize = False
        Me.Label172.Location = New System.Drawing.Point(4, 102)
        Me.Label172.Name = "Label172"
        Me.Label172.Size = New System.Drawing.Size(320, 16)
        Me.Label172.TabIndex = 471
        Me.Label172.Text = "場所選択"
        '
        'Panel1
        '
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.CheckBox7)
        Me.Panel1.Controls.Add(Me.Label171)
        Me.Panel1.Controls.Add(Me.Panel14)
        Me.Panel1.Controls.Add(Me.Label172)
        Me.Panel1.Controls.Add(Me.Panel15)
        Me.Panel1.Controls.Add(Me.Label7)
        Me.Panel1.Controls.Add(Me.TextBox49)
        Me.Panel1.Controls.Add(Me.Label8)
        Me.Panel1.Controls.Add(Me.TextBox50)
        Me.Panel1.Controls.Add(Me.Label9)
        Me.Panel1.Controls.Add(Me.TextBox51)
        Me.Panel1.Controls.Add(Me.Label10)
        Me.Panel1.Controls.Add(Me.TextBox56)
        Me.Panel1.Controls.Add(Me.Label11)
        Me.Panel1.Controls.Add(Me.TextBox55)
        Me.Panel1.Location = New System.Drawing.Point(6, 6)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1280, 660)
        Me.Panel1.TabIndex = 51
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.Panel1)
        Me.TabPage2.AutoScroll = True
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Size = New System.Drawing.Size(1292, 674)
        Me.TabPage2.TabIndex = 52
        Me.TabPage2.Text = "解析選択"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'RadioButton27
        '
        Me.RadioButton27.AutoSize = True
        Me.RadioButton27.Location = New System.Drawing.Point(4, 4)
        Me.RadioButton27.Name = "RadioButton27"
        Me.RadioButton27.Size = New System.Drawing.Size(310, 16)
        Me.RadioButton27.TabIndex = 53
        Me.RadioButton27.Text = "歯形修正 有"
        Me.RadioButton27.UseVisualStyleBackColor = True
        '
        'RadioButton34
        '
        Me.RadioButton34.Checked = True
        Me.RadioButton34.AutoSize = True
        Me.RadioButton34.Location = New System.Drawing.Point(4, 26)
        Me.RadioButton34.Name = "RadioButton34"
        Me.RadioButton34.Size = New System.Drawing.Size(310, 16)
        Me.RadioButton34.TabIndex = 54
        Me.RadioButton34.Text = "歯形修正 無"
        Me.RadioButton34.UseVisualStyleBackColor = True
        '
        'Panel16
        '
        Me.Panel16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel16.Controls.Add(Me.RadioButton27)
        Me.Panel16.Controls.Add(Me.RadioButton34)
        Me.Panel16.Location = New System.Drawing.Point(4, 4)
        Me.Panel16.Name = "Panel16"
        Me.Panel16.Size = New System.Drawing.Size(320, 52)
        Me.Panel16.TabIndex = 55
        '
        'RadioButton23
        '
        Me.RadioButton23.Checked = True
        Me.RadioButton23.AutoSize = True
        Me.RadioButton23.Location = New System.Drawing.Point(4, 4)
        Me.RadioButton23.Name = "RadioButton23"
        Me.RadioButton23.Size = New System.Drawing.Size(310, 16)
        Me.RadioButton23.TabIndex = 56
        Me.RadioButton23.Text = "直線歯形修正"
        Me.RadioButton23.UseVisualStyleBackColor = True
        '
        'RadioButton26
        '
        Me.RadioButton26.AutoSize = True
        Me.RadioButton26.Location = New System.Drawing.Point(4, 26)
        Me.RadioButton26.Name = "RadioButton26"
        Me.RadioButton26.Size = New System.Drawing.Size(310, 16)
        Me.RadioButton26.TabIndex = 57
        Me.RadioButton26.Text = "円弧歯形修正"
        Me.RadioButton26.UseVisualStyleBackColor = True
        '
        'RadioButton38
        '
        Me.RadioButton38.AutoSize = True
        Me.RadioButton38.Location = New System.Drawing.Point(4, 48)
        Me.RadioButton38.Name = "RadioButton38"
        Me.RadioButton38.Size = New System.Drawing.Size(310, 16)
        Me.RadioButton38.TabIndex = 58
        Me.RadioButton38.Text = "直線＋円弧歯形修正"
        Me.RadioButton38.UseVisualStyleBackColor = True
        '
        'Panel17
        '
        Me.Panel17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel17.Controls.Add(Me.RadioButton23)
        Me.Panel17.Controls.Add(Me.RadioButton26)
        Me.Panel17.Controls.Add(Me.RadioButton38)
        Me.Panel17.Location = New System.Drawing.Point(4, 62)
        Me.Panel17.Name = "Panel17"
        Me.Panel17.Size = New System.Drawing.Size(320, 74)
        Me.Panel17.TabIndex = 59
        '
        'Label12
        '
        Me.Label12.AutoSize = False
        Me.Label12.Location = New System.Drawing.Point(4, 144)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(210, 16)
        Me.Label12.TabIndex = 60
        Me.Label12.Text = "直線歯形修正始点位置係数１"
        '
        'TextBox42
        '
        Me.TextBox42.Location = New System.Drawing.Point(219, 142)
        Me.TextBox42.Name = "TextBox42"
        Me.TextBox42.Size = New System.Drawing.Size(110, 19)
        Me.TextBox42.TabIndex = 61
        Me.TextBox42.Text = "0.1"
        '
        'Label13
        '
        Me.Label13.AutoSize = False
        Me.Label13.Location = New System.Drawing.Point(4, 166)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(210, 16)
        Me.Label13.TabIndex = 62
        Me.Label13.Text = "直線歯形修正始点位置係数２"
        '
        'TextBox41
        '
        Me.TextBox41.Location = New System.Drawing.Point(219, 164)
        Me.TextBox41.Name = "TextBox41"
        Me.TextBox41.Size = New System.Drawing.Size(110, 19)
        Me.TextBox41.TabIndex = 63
        Me.TextBox41.Text = "0.1"
        '
        'Label14
        '
        Me.Label14.AutoSize = False
        Me.Label14.Location = New System.Drawing.Point(4, 188)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(210, 16)
        Me.Label14.TabIndex = 64
        Me.Label14.Text = "修正角１ [deg]"
        '
        'TextBox20
        '
        Me.TextBox20.Location = New System.Drawing.Point(219, 186)
        Me.TextBox20.Name = "TextBox20"
        Me.TextBox20.Size = New System.Drawing.Size(110, 19)
        Me.TextBox20.TabIndex = 65
        Me.TextBox20.Text = "1"
        '
        'Label15
        '
        Me.Label15.AutoSize = False
        Me.Label15.Location = New System.Drawing.Point(4, 210)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(210, 16)
        Me.Label15.TabIndex = 66
        Me.Label15.Text = "修正角２ [deg]"
        '
        'TextBox22
        '
        Me.TextBox22.Location = New System.Drawing.Point(219, 208)
        Me.TextBox22.Name = "TextBox22"
        Me.TextBox22.Size = New System.Drawing.Size(110, 19)
        Me.TextBox22.TabIndex = 67
        Me.TextBox22.Text = "1"
        '
        'Label16
        '
        Me.Label16.AutoSize = False
        Me.Label16.Location = New System.Drawing.Point(4, 232)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(210, 16)
        Me.Label16.TabIndex = 68
        Me.Label16.Text = "円弧歯形修正始点位置係数１"
        '
        'TextBox24
        '
        Me.TextBox24.Location = New System.Drawing.Point(219, 230)
        Me.TextBox24.Name = "TextBox24"
        Me.TextBox24.Size = New System.Drawing.Size(110, 19)
        Me.TextBox24.TabIndex = 69
        Me.TextBox24.Text = "0.1"
        '
        'Label17
        '
        Me.Label17.AutoSize = False
        Me.Label17.Location = New System.Drawing.Point(4, 254)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(210, 16)
        Me.Label17.TabIndex = 70
        Me.Label17.Text = "円弧歯形修正始点位置係数２"
        '
        'TextBox23
        '
        Me.TextBox23.Location = New System.Drawing.Point(219, 252)
        Me.TextBox23.Name = "TextBox23"
        Me.TextBox23.Size = New System.Drawing.Size(110, 19)
        Me.TextBox23.TabIndex = 71
        Me.TextBox23.Text = "0.1"
        '
        'Label18
        '
        Me.Label18.AutoSize = False
        Me.Label18.Location = New System.Drawing.Point(4, 276)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(210, 16)
        Me.Label18.TabIndex = 72
        Me.Label18.Text = "円弧半径係数１"
        '
        'TextBox76
        '
        Me.TextBox76.Location = New System.Drawing.Point(219, 274)
        Me.TextBox76.Name = "TextBox76"
        Me.TextBox76.Size = New System.Drawing.Size(110, 19)
        Me.TextBox76.TabIndex = 73
        Me.TextBox76.Text = "0.2"
        '
        'Label19
        '
        Me.Label19.AutoSize = False
        Me.Label19.Location = New System.Drawing.Point(4, 298)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(210, 16)
        Me.Label19.TabIndex = 74
        Me.Label19.Text = "円弧半径係数２"
        '
        'TextBox77
        '
        Me.TextBox77.Location = New System.Drawing.Point(219, 296)
        Me.TextBox77.Name = "TextBox77"
        Me.TextBox77.Size = New System.Drawing.Size(110, 19)
        Me.TextBox77.TabIndex = 75
        Me.TextBox77.Text = "0.2"
        '
        'Label20
        '
        Me.Label20.AutoSize = False
        Me.Label20.Location = New System.Drawing.Point(4, 320)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(210, 16)
        Me.Label20.TabIndex = 76
        Me.Label20.Text = "円弧直線境界位置１"
        '
        'TextBox44
        '
        Me.TextBox44.Location = New System.Drawing.Point(219, 318)
        Me.TextBox44.Name = "TextBox44"
        Me.TextBox44.Size = New System.Drawing.Size(110, 19)
        Me.TextBox44.TabIndex = 77
        Me.TextBox44.Text = "0"
        '
        'Label21
        '
        Me.Label21.AutoSize = False
        Me.Label21.Location = New System.Drawing.Point(4, 342)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(210, 16)
        Me.Label21.TabIndex = 78
        Me.Label21.Text = "円弧直線境界位置２"
        '
        'TextBox43
        '
        Me.TextBox43.Location = New System.Drawing.Point(219, 340)
        Me.TextBox43.Name = "TextBox43"
        Me.TextBox43.Size = New System.Drawing.Size(110, 19)
        Me.TextBox43.TabIndex = 79
        Me.TextBox43.Text = "0"
        '
        'Label22
        '
        Me.Label22.AutoSize = False
        Me.Label22.Location = New System.Drawing.Point(4, 364)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(210, 16)
        Me.Label22.TabIndex = 80
        Me.Label22.Text = "歯形修正のピッチ誤差角"
        '
        'TextBox30
        '
        Me.TextBox30.Location = New System.Drawing.Point(219, 362)
        Me.TextBox30.Name = "TextBox30"
        Me.TextBox30.Size = New System.Drawing.Size(110, 19)
        Me.TextBox30.TabIndex = 81
        Me.TextBox30.Text = "0"
        '
        'Label23
        '
        Me.Label23.AutoSize = False
        Me.Label23.Location = New System.Drawing.Point(4, 386)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(210, 16)
        Me.Label23.TabIndex = 82
        Me.Label23.Text = "ピッチ誤差角（計算）"
        '
        'TextBox31
        '
        Me.TextBox31.Location = New System.Drawing.Point(219, 384)
        Me.TextBox31.Name = "TextBox31"
        Me.TextBox31.Size = New System.Drawing.Size(110, 19)
        Me.TextBox31.TabIndex = 83
        Me.TextBox31.Text = "0"
        '
        'Label24
        '
        Me.Label24.AutoSize = False
        Me.Label24.Location = New System.Drawing.Point(4, 408)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(210, 16)
        Me.Label24.TabIndex = 84
        Me.Label24.Text = "回転角範囲 始"
        '
        'TextBox26
        '
        Me.TextBox26.Location = New System.Drawing.Point(219, 406)
        Me.TextBox26.Name = "TextBox26"
        Me.TextBox26.Size = New System.Drawing.Size(110, 19)
        Me.TextBox26.TabIndex = 85
        Me.TextBox26.Text = "-10"
        '
        'Label25
        '
        Me.Label25.AutoSize = False
        Me.Label25.Location = New System.Drawing.Point(4, 430)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(210, 16)
        Me.Label25.TabIndex = 86
        Me.Label25.Text = "回転角範囲 終"
        '
        'TextBox27
        '
        Me.TextBox27.Location = New System.Drawing.Point(219, 428)
        Me.TextBox27.Name = "TextBox27"
        Me.TextBox27.Size = New System.Drawing.Size(110, 19)
        Me.TextBox27.TabIndex = 87
        Me.TextBox27.Text = "10"
        '
        'Label26
        '
        Me.Label26.AutoSize = False
        Me.Label26.Location = New System.Drawing.Point(4, 452)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(210, 16)
        Me.Label26.TabIndex = 88
        Me.Label26.Text = "回転角範囲表示分割係数"
        '
        'TextBox25
        '
        Me.TextBox25.Location = New System.Drawing.Point(219, 450)
        Me.TextBox25.Name = "TextBox25"
        Me.TextBox25.Size = New System.Drawing.Size(110, 19)
        Me.TextBox25.TabIndex = 89
        Me.TextBox25.Text = "1"
        '
        'Label27
        '
        Me.Label27.AutoSize = False
        Me.Label27.Location = New System.Drawing.Point(4, 474)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(210, 16)
        Me.Label27.TabIndex = 90
        Me.Label27.Text = "歯形ＮＯ"
        '
        'TextBox75
        '
        Me.TextBox75.Location = New System.Drawing.Point(219, 472)
        Me.TextBox75.Name = "TextBox75"
        Me.TextBox75.Size = New System.Drawing.Size(110, 19)
        Me.TextBox75.TabIndex = 91
        Me.TextBox75.Text = "0"
        '
        'RadioButton44
        '
        Me.RadioButton44.AutoSize = True
        Me.RadioButton44.Location = New System.Drawing.Point(4, 4)
        Me.RadioButton44.Name = "RadioButton44"
        Me.RadioButton44.Size = New System.Drawing.Size(310, 16)
        Me.RadioButton44.TabIndex = 92
        Me.RadioButton44.Text = "歯形ＮＯのみ表示"
        Me.RadioButton44.UseVisualStyleBackColor = True
        '
        'Panel18
        '
        Me.Panel18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel18.Controls.Add(Me.RadioButton44)
        Me.Panel18.Location = New System.Drawing.Point(4, 494)
        Me.Panel18.Name = "Panel18"
        Me.Panel18.Size = New System.Drawing.Size(320, 30)
        Me.Panel18.TabIndex = 93
        '
        'Label164
        '
        Me.Label164.AutoSize = False
        Me.Label164.Location = New System.Drawing.Point(4, 530)
        Me.Label164.Name = "Label164"
        Me.Label164.Size = New System.Drawing.Size(210, 16)
        Me.Label164.TabIndex = 200
        Me.Label164.Text = "円弧半径１ [mm]"
        '
        'TextBox21
        '
        Me.TextBox21.Location = New System.Drawing.Point(219, 528)
        Me.TextBox21.Name = "TextBox21"
        Me.TextBox21.Size = New System.Drawing.Size(110, 19)
        Me.TextBox21.TabIndex = 201
        Me.TextBox21.Text = "0"
        '
        'Label165
        '
        Me.Label165.AutoSize = False
        Me.Label165.Location = New System.Drawing.Point(4, 552)
        Me.Label165.Name = "Label165"
        Me.Label165.Size = New System.Drawing.Size(210, 16)
        Me.Label165.TabIndex = 202
        Me.Label165.Text = "円弧半径２ [mm]"
        '
        'TextBox17
        '
        Me.TextBox17.Location = New System.Drawing.Point(219, 550)
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox17.Size = New System.Drawing.Size(110, 19)
        Me.TextBox17.TabIndex = 203
        Me.TextBox17.Text = "0"
        '
        'Panel7
        '
        Me.Panel7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel7.Controls.Add(Me.Panel16)
        Me.Panel7.Controls.Add(Me.Panel17)
        Me.Panel7.Controls.Add(Me.Label12)
        Me.Panel7.Controls.Add(Me.TextBox42)
        Me.Panel7.Controls.Add(Me.Label13)
        Me.Panel7.Controls.Add(Me.TextBox41)
        Me.Panel7.Controls.Add(Me.Label14)
        Me.Panel7.Controls.Add(Me.TextBox20)
        Me.Panel7.Controls.Add(Me.Label15)
        Me.Panel7.Controls.Add(Me.TextBox22)
        Me.Panel7.Controls.Add(Me.Label16)
        Me.Panel7.Controls.Add(Me.TextBox24)
        Me.Panel7.Controls.Add(Me.Label17)
        Me.Panel7.Controls.Add(Me.TextBox23)
        Me.Panel7.Controls.Add(Me.Label18)
        Me.Panel7.Controls.Add(Me.TextBox76)
        Me.Panel7.Controls.Add(Me.Label19)
        Me.Panel7.Controls.Add(Me.TextBox77)
        Me.Panel7.Controls.Add(Me.Label20)
        Me.Panel7.Controls.Add(Me.TextBox44)
        Me.Panel7.Controls.Add(Me.Label21)
        Me.Panel7.Controls.Add(Me.TextBox43)
        Me.Panel7.Controls.Add(Me.Label22)
        Me.Panel7.Controls.Add(Me.TextBox30)
        Me.Panel7.Controls.Add(Me.Label23)
        Me.Panel7.Controls.Add(Me.TextBox31)
        Me.Panel7.Controls.Add(Me.Label24)
        Me.Panel7.Controls.Add(Me.TextBox26)
        Me.Panel7.Controls.Add(Me.Label25)
        Me.Panel7.Controls.Add(Me.TextBox27)
        Me.Panel7.Controls.Add(Me.Label26)
        Me.Panel7.Controls.Add(Me.TextBox25)
        Me.Panel7.Controls.Add(Me.Label27)
        Me.Panel7.Controls.Add(Me.TextBox75)
        Me.Panel7.Controls.Add(Me.Panel18)
        Me.Panel7.Controls.Add(Me.Label164)
        Me.Panel7.Controls.Add(Me.TextBox21)
        Me.Panel7.Controls.Add(Me.Label165)
        Me.Panel7.Controls.Add(Me.TextBox17)
        Me.Panel7.Location = New System.Drawing.Point(6, 6)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(1280, 660)
        Me.Panel7.TabIndex = 94
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.Panel7)
        Me.TabPage3.AutoScroll = True
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Size = New System.Drawing.Size(1292, 674)
        Me.TabPage3.TabIndex = 95
        Me.TabPage3.Text = "歯形修正（解析）"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'RadioButton45
        '
        Me.RadioButton45.AutoSize = True
        Me.RadioButton45.Location = New System.Drawing.Point(4, 4)
        Me.RadioButton45.Name = "RadioButton45"
        Me.RadioButton45.Size = New System.Drawing.Size(310, 16)
        Me.RadioButton45.TabIndex = 96
        Me.RadioButton45.Text = "曲率半径１を入力値"
        Me.RadioButton45.UseVisualStyleBackColor = True
        '
        'RadioButton47
        '
        Me.RadioButton47.AutoSize = True
        Me.RadioButton47.Location = New System.Drawing.Point(4, 26)
        Me.RadioButton47.Name = "RadioButton47"
        Me.RadioButton47.Size = New System.Drawing.Size(310, 16)
        Me.RadioButton47.TabIndex = 97
        Me.RadioButton47.Text = "曲率１なし"
        Me.RadioButton47.UseVisualStyleBackColor = True
        '
        'Panel19
        '
        Me.Panel19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel19.Controls.Add(Me.RadioButton45)
        Me.Panel19.Controls.Add(Me.RadioButton47)
        Me.Panel19.Location = New System.Drawing.Point(4, 4)
        Me.Panel19.Name = "Panel19"
        Me.Panel19.Size = New System.Drawing.Size(320, 52)
        Me.Panel19.TabIndex = 98
        '
        'RadioButton48
        '
        Me.RadioButton48.AutoSize = True
        Me.RadioButton48.Location = New System.Drawing.Point(4, 4)
        Me.RadioButton48.Name = "RadioButton48"
        Me.RadioButton48.Size = New System.Drawing.Size(310, 16)
        Me.RadioButton48.TabIndex = 99
        Me.RadioButton48.Text = "曲率半径２を入力値"
        Me.RadioButton48.UseVisualStyleBackColor = True
        '
        'RadioButton49
        '
        Me.RadioButton49.AutoSize = True
        Me.RadioButton49.Location = New System.Drawing.Point(4, 26)
        Me.RadioButton49.Name = "RadioButton49"
        Me.RadioButton49.Size = New System.Drawing.Size(310, 16)
        Me.RadioButton49.TabIndex = 100
        Me.RadioButton49.Text = "曲率２なし"
        Me.RadioButton49.UseVisualStyleBackColor = True
        '
        'RadioButton50
        '
        Me.RadioButton50.Checked = True
        Me.RadioButton50.AutoSize = True
        Me.RadioButton50.Location = New System.Drawing.Point(4, 48)
        Me.RadioButton50.Name = "RadioButton50"
        Me.RadioButton50.Size = New System.Drawing.Size(310, 16)
        Me.RadioButton50.TabIndex = 101
        Me.RadioButton50.Text = "最小値"
        Me.RadioButton50.UseVisualStyleBackColor = True
        '
        'Panel20
        '
        Me.Panel20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel20.Controls.Add(Me.RadioButton48)
        Me.Panel20.Controls.Add(Me.RadioButton49)
        Me.Panel20.Controls.Add(Me.RadioButton50)
        Me.Panel20.Location = New System.Drawing.Point(4, 62)
        Me.Panel20.Name = "Panel20"
        Me.Panel20.Size = New System.Drawing.Size(320, 74)
        Me.Panel20.TabIndex = 102
        '
        'RadioButton29
        '
        Me.RadioButton29.Checked = True
        Me.RadioButton29.AutoSize = True
        Me.RadioButton29.Location = New System.Drawing.Point(4, 4)
        Me.RadioButton29.Name = "RadioButton29"
        Me.RadioButton29.Size = New System.Drawing.Size(310, 16)
        Me.RadioButton29.TabIndex = 103
        Me.RadioButton29.Text = "無潤滑状態"
        Me.RadioButton29.UseVisualStyleBackColor = True
        '
        'RadioButton30
        '
        Me.RadioButton30.AutoSize = True
        Me.RadioButton30.Location = New System.Drawing.Point(4, 26)
        Me.RadioButton30.Name = "RadioButton30"
        Me.RadioButton30.Size = New System.Drawing.Size(310, 16)
        Me.RadioButton30.TabIndex = 104
        Me.RadioButton30.Text = "潤滑状態"
        Me.RadioButton30.UseVisualStyleBackColor = True
        '
        'RadioButton36
        '
        Me.RadioButton36.AutoSize = True
        Me.RadioButton36.Location = New System.Drawing.Point(4, 48)
        Me.RadioButton36.Name = "RadioButton36"
        Me.RadioButton36.Size = New System.Drawing.Size(310, 16)
        Me.RadioButton36.TabIndex = 105
        Me.RadioButton36.Text = "潤滑状態Ｃ"
        Me.RadioButton36.UseVisualStyleBackColor = True
        '
        'Panel21
        '
        Me.Panel21.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel21.Controls.Add(Me.RadioButton29)
        Me.Panel21.Controls.Add(Me.RadioButton30)
        Me.Panel21.Controls.Add(Me.RadioButton36)
        Me.Panel21.Location = New System.Drawing.Point(4, 142)
        Me.Panel21.Name = "Panel21"
        Me.Panel21.Size = New System.Drawing.Size(320, 74)
        Me.Panel21.TabIndex = 106
        '
        'RadioButton55
        '
        Me.RadioButton55.Checked = True
        Me.RadioButton55.AutoSize = True
        Me.RadioButton55.Location = New System.Drawing.Point(4, 4)
        Me.RadioButton55.Name = "RadioButton55"
        Me.RadioButton55.Size = New System.Drawing.Size(310, 16)
        Me.RadioButton55.TabIndex = 107
        Me.RadioButton55.Text = "歯面描画"
        Me.RadioButton55.UseVisualStyleBackColor = True
        '
        'RadioButton56
        '
        Me.RadioButton56.AutoSize = True
        Me.RadioButton56.Location = New System.Drawing.Point(4, 26)
        Me.RadioButton56.Name = "RadioButton56"
        Me.RadioButton56.Size = New System.Drawing.Size(310, 16)
        Me.RadioButton56.TabIndex = 108
        Me.RadioButton56.Text = "修正データ作成"
        Me.RadioButton56.UseVisualStyleBackColor = True
        '
        'Panel23
        '
        Me.Panel23.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel23.Controls.Add(Me.RadioButton55)
        Me.Panel23.Controls.Add(Me.RadioButton56)
        Me.Panel23.Location = New System.Drawing.Point(4, 222)
        Me.Panel23.Name = "Panel23"
        Me.Panel23.Size = New System.Drawing.Size(320, 52)
        Me.Panel23.TabIndex = 109
        '
        'RadioButton33
        '
        Me.RadioButton33.Checked = True
        Me.RadioButton33.AutoSize = True
        Me.RadioButton33.Location = New System.Drawing.Point(4, 4)
        Me.RadioButton33.Name = "RadioButton33"
        Me.RadioButton33.Size = New System.Drawing.Size(310, 16)
        Me.RadioButton33.TabIndex = 110
        Me.RadioButton33.Text = "外形表示"
        Me.RadioButton33.UseVisualStyleBackColor = True
        '
        'RadioButton32
        '
        Me.RadioButton32.AutoSize = True
        Me.RadioButton32.Location = New System.Drawing.Point(4, 26)
        Me.RadioButton32.Name = "RadioButton32"
        Me.RadioButton32.Size = New System.Drawing.Size(310, 16)
        Me.RadioButton32.TabIndex = 111
        Me.RadioButton32.Text = "面表示－方法１"
        Me.RadioButton32.UseVisualStyleBackColor = True
        '
        'RadioButton31
        '
        Me.RadioButton31.AutoSize = True
        Me.RadioButton31.Location = New System.Drawing.Point(4, 48)
        Me.RadioButton31.Name = "RadioButton31"
        Me.RadioButton31.Size = New System.Drawing.Size(310, 16)
        Me.RadioButton31.TabIndex = 112
        Me.RadioButton31.Text = "面表示－方法２"
        Me.RadioButton31.UseVisualStyleBackColor = True
        '
        'Panel24
        '
        Me.Panel24.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel24.Controls.Add(Me.RadioButton33)
        Me.Panel24.Controls.Add(Me.RadioButton32)
        Me.Panel24.Controls.Add(Me.RadioButton31)
        Me.Panel24.Location = New System.Drawing.Point(4, 298)
        Me.Panel24.Name = "Panel24"
        Me.Panel24.Size = New System.Drawing.Size(320, 74)
        Me.Panel24.TabIndex = 113
        '
        'RadioButton54
        '
        Me.RadioButton54.AutoSize = True
        Me.RadioButton54.Location = New System.Drawing.Point(4, 4)
        Me.RadioButton54.Name = "RadioButton54"
        Me.RadioButton54.Size = New System.Drawing.Size(310, 16)
        Me.RadioButton54.TabIndex = 114
        Me.RadioButton54.Text = "基準３"
        Me.RadioButton54.UseVisualStyleBackColor = True
        '
        'RadioButton63
        '
        Me.RadioButton63.Checked = True
        Me.RadioButton63.AutoSize = True
        Me.RadioButton63.Location = New System.Drawing.Point(4, 26)
        Me.RadioButton63.Name = "RadioButton63"
        Me.RadioButton63.Size = New System.Drawing.Size(310, 16)
        Me.RadioButton63.TabIndex = 115
        Me.RadioButton63.Text = "基準１"
        Me.RadioButton63.UseVisualStyleBackColor = True
        '
        'RadioButton64
        '
        Me.RadioButton64.AutoSize = True
        Me.RadioButton64.Location = New System.Drawing.Point(4, 48)
        Me.RadioButton64.Name = "RadioButton64"
        Me.RadioButton64.Size = New System.Drawing.Size(310, 16)
        Me.RadioButton64.TabIndex = 116
        Me.RadioButton64.Text = "基準２"
        Me.RadioButton64.UseVisualStyleBackColor = True
        '
        'Panel25
        '
        Me.Panel25.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel25.Controls.Add(Me.RadioButton54)
        Me.Panel25.Controls.Add(Me.RadioButton63)
        Me.Panel25.Controls.Add(Me.RadioButton64)
        Me.Panel25.Location = New System.Drawing.Point(4, 378)
        Me.Panel25.Name = "Panel25"
        Me.Panel25.Size = New System.Drawing.Size(320, 74)
        Me.Panel25.TabIndex = 117
        '
        'CheckBox8
        '
        Me.CheckBox8.AutoSize = True
        Me.CheckBox8.Location = New System.Drawing.Point(4, 458)
        Me.CheckBox8.Name = "CheckBox8"
        Me.CheckBox8.Size = New System.Drawing.Size(310, 16)
        Me.CheckBox8.TabIndex = 118
        Me.CheckBox8.Text = "接触計算（再）"
        Me.CheckBox8.UseVisualStyleBackColor = True
        '
        'RadioButton35
        '
        Me.RadioButton35.AutoSize = True
        Me.RadioButton35.Location = New System.Drawing.Point(4, 4)
        Me.RadioButton35.Name = "RadioButton35"
        Me.RadioButton35.Size = New System.Drawing.Size(310, 16)
        Me.RadioButton35.TabIndex = 119
        Me.RadioButton35.Text = "接触計算（再）"
        Me.RadioButton35.UseVisualStyleBackColor = True
        '
        'Panel26
        '
        Me.Panel26.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel26.Controls.Add(Me.RadioButton35)
        Me.Panel26.Location = New System.Drawing.Point(4, 480)
        Me.Panel26.Name = "Panel26"
        Me.Panel26.Size = New System.Drawing.Size(320, 30)
        Me.Panel26.TabIndex = 120
        '
        'Label173
        '
        Me.Label173.AutoSize = False
        Me.Label173.Location = New System.Drawing.Point(4, 280)
        Me.Label173.Name = "Label173"
        Me.Label173.Size = New System.Drawing.Size(320, 16)
        Me.Label173.TabIndex = 472
        Me.Label173.Text = "表示方法"
        '
        'Panel10
        '
        Me.Panel10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel10.Controls.Add(Me.Panel19)
        Me.Panel10.Controls.Add(Me.Panel20)
        Me.Panel10.Controls.Add(Me.Panel21)
        Me.Panel10.Controls.Add(Me.Panel23)
        Me.Panel10.Controls.Add(Me.Label173)
        Me.Panel10.Controls.Add(Me.Panel24)
        Me.Panel10.Controls.Add(Me.Panel25)
        Me.Panel10.Controls.Add(Me.CheckBox8)
        Me.Panel10.Controls.Add(Me.Panel26)
        Me.Panel10.Location = New System.Drawing.Point(6, 6)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New System.Drawing.Size(1280, 660)
        Me.Panel10.TabIndex = 121
        '
        'TabPage4
        '
        Me.TabPage4.Controls.Add(Me.Panel10)
        Me.TabPage4.AutoScroll = True
        Me.TabPage4.Location = New System.Drawing.Point(4, 22)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Size = New System.Drawing.Size(1292, 674)
        Me.TabPage4.TabIndex = 122
        Me.TabPage4.Text = "接触解析"
        Me.TabPage4.UseVisualStyleBackColor = True
        '
        'Label28
        '
        Me.Label28.AutoSize = False
        Me.Label28.Location = New System.Drawing.Point(4, 6)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(210, 16)
        Me.Label28.TabIndex = 123
        Me.Label28.Text = "軸角公差"
        '
        'TextBox9
        '
        Me.TextBox9.Location = New System.Drawing.Point(219, 4)
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Size = New System.Drawing.Size(110, 19)
        Me.TextBox9.TabIndex = 124
        Me.TextBox9.Text = "0"
        '
        'Label29
        '
        Me.Label29.AutoSize = False
        Me.Label29.Location = New System.Drawing.Point(4, 28)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(210, 16)
        Me.Label29.TabIndex = 125
        Me.Label29.Text = "歯筋半径"
        '
        'TextBox10
        '
        Me.TextBox10.Location = New System.Drawing.Point(219, 26)
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Size = New System.Drawing.Size(110, 19)
        Me.TextBox10.TabIndex = 126
        Me.TextBox10.Text = "100"
        '
        'Label30
        '
        Me.Label30.AutoSize = False
        Me.Label30.Location = New System.Drawing.Point(4, 50)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(210, 16)
        Me.Label30.TabIndex = 127
        Me.Label30.Text = "歯幅 b"
        '
        'TextBox12
        '
        Me.TextBox12.Location = New System.Drawing.Point(219, 48)
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.Size = New System.Drawing.Size(110, 19)
        Me.TextBox12.TabIndex = 128
        Me.TextBox12.Text = "10"
        '
        'Label31
        '
        Me.Label31.AutoSize = False
        Me.Label31.Location = New System.Drawing.Point(4, 72)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(210, 16)
        Me.Label31.TabIndex = 129
        Me.Label31.Text = "設計図 比率１ (クラウニング量１/歯幅)"
        '
        'TextBox193
        '
        Me.TextBox193.Location = New System.Drawing.Point(219, 70)
        Me.TextBox193.Name = "TextBox193"
        Me.TextBox193.Size = New System.Drawing.Size(110, 19)
        Me.TextBox193.TabIndex = 130
        Me.TextBox193.Text = "0"
        '
        'Label32
        '
        Me.Label32.AutoSize = False
        Me.Label32.Location = New System.Drawing.Point(4, 94)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(210, 16)
        Me.Label32.TabIndex = 131
        Me.Label32.Text = "設計図 比率２ (クラウニング量２/歯幅)"
        '
        'TextBox194
        '
        Me.TextBox194.Location = New System.Drawing.Point(219, 92)
        Me.TextBox194.Name = "TextBox194"
        Me.TextBox194.Size = New System.Drawing.Size(110, 19)
        Me.TextBox194.TabIndex = 132
        Me.TextBox194.Text = "0"
        '
        'Label33
        '
        Me.Label33.AutoSize = False
        Me.Label33.Location = New System.Drawing.Point(4, 116)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(210, 16)
        Me.Label33.TabIndex = 133
        Me.Label33.Text = "設計クラウニング量１ [mm]"
        '
        'TextBox78
        '
        Me.TextBox78.Location = New System.Drawing.Point(219, 114)
        Me.TextBox78.Name = "TextBox78"
        Me.TextBox78.Size = New System.Drawing.Size(110, 19)
        Me.TextBox78.TabIndex = 134
        Me.TextBox78.Text = "0"
        '
        'Label34
        '
        Me.Label34.AutoSize = False
        Me.Label34.Location = New System.Drawing.Point(4, 138)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(210, 16)
        Me.Label34.TabIndex = 135
        Me.Label34.Text = "設計クラウニング量２ [mm]"
        '
        'TextBox79
        '
        Me.TextBox79.Location = New System.Drawing.Point(219, 136)
        Me.TextBox79.Name = "TextBox79"
        Me.TextBox79.Size = New System.Drawing.Size(110, 19)
        Me.TextBox79.TabIndex = 136
        Me.TextBox79.Text = "0"
        '
        'Label35
        '
        Me.Label35.AutoSize = False
        Me.Label35.Location = New System.Drawing.Point(4, 160)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(210, 16)
        Me.Label35.TabIndex = 137
        Me.Label35.Text = "設計 相対クラウニング量 [mm]"
        '
        'TextBox18
        '
        Me.TextBox18.Location = New System.Drawing.Point(219, 158)
        Me.TextBox18.Name = "TextBox18"
        Me.TextBox18.Size = New System.Drawing.Size(110, 19)
        Me.TextBox18.TabIndex = 138
        Me.TextBox18.Text = "0"
        '
        'Label36
        '
        Me.Label36.AutoSize = False
        Me.Label36.Location = New System.Drawing.Point(4, 182)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(210, 16)
        Me.Label36.TabIndex = 139
        Me.Label36.Text = "ピッチ平面上曲率半径１ [mm]"
        '
        'TextBox88
        '
        Me.TextBox88.Location = New System.Drawing.Point(219, 180)
        Me.TextBox88.Name = "TextBox88"
        Me.TextBox88.Size = New System.Drawing.Size(110, 19)
        Me.TextBox88.TabIndex = 140
        Me.TextBox88.Text = "0"
        '
        'Label37
        '
        Me.Label37.AutoSize = False
        Me.Label37.Location = New System.Drawing.Point(4, 204)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(210, 16)
        Me.Label37.TabIndex = 141
        Me.Label37.Text = "ピッチ平面上曲率半径２ [mm]"
        '
        'TextBox86
        '
        Me.TextBox86.Location = New System.Drawing.Point(219, 202)
        Me.TextBox86.Name = "TextBox86"
        Me.TextBox86.Size = New System.Drawing.Size(110, 19)
        Me.TextBox86.TabIndex = 142
        Me.TextBox86.Text = "0"
        '
        'Label38
        '
        Me.Label38.AutoSize = False
        Me.Label38.Location = New System.Drawing.Point(4, 226)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(210, 16)
        Me.Label38.TabIndex = 143
        Me.Label38.Text = "ピッチ平面上相対曲率半径 [mm]"
        '
        'TextBox84
        '
        Me.TextBox84.Location = New System.Drawing.Point(219, 224)
        Me.TextBox84.Name = "TextBox84"
        Me.TextBox84.Size = New System.Drawing.Size(110, 19)
        Me.TextBox84.TabIndex = 144
        Me.TextBox84.Text = "0"
        '
        'Label39
        '
        Me.Label39.AutoSize = False
        Me.Label39.Location = New System.Drawing.Point(4, 248)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(210, 16)
        Me.Label39.TabIndex = 145
        Me.Label39.Text = "基礎平面上曲率半径１ [mm]"
        '
        'TextBox208
        '
        Me.TextBox208.Location = New System.Drawing.Point(219, 246)
        Me.TextBox208.Name = "TextBox208"
        Me.TextBox208.Size = New System.Drawing.Size(110, 19)
        Me.TextBox208.TabIndex = 146
        Me.TextBox208.Text = "0"
        '
        'Label40
        '
        Me.Label40.AutoSize = False
        Me.Label40.Location = New System.Drawing.Point(4, 270)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(210, 16)
        Me.Label40.TabIndex = 147
        Me.Label40.Text = "基礎平面上曲率半径２ [mm]"
        '
        'TextBox209
        '
        Me.TextBox209.Location = New System.Drawing.Point(219, 268)
        Me.TextBox209.Name = "TextBox209"
        Me.TextBox209.Size = New System.Drawing.Size(110, 19)
        Me.TextBox209.TabIndex = 148
        Me.TextBox209.Text = "0"
        '
        'Label41
        '
        Me.Label41.AutoSize = False
        Me.Label41.Location = New System.Drawing.Point(4, 292)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(210, 16)
        Me.Label41.TabIndex = 149
        Me.Label41.Text = "基礎平面上相対曲率半径 [mm]"
        '
        'TextBox87
        '
        Me.TextBox87.Location = New System.Drawing.Point(219, 290)
        Me.TextBox87.Name = "TextBox87"
        Me.TextBox87.Size = New System.Drawing.Size(110, 19)
        Me.TextBox87.TabIndex = 150
        Me.TextBox87.Text = "0"
        '
        'Label42
        '
        Me.Label42.AutoSize = False
        Me.Label42.Location = New System.Drawing.Point(4, 314)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(210, 16)
        Me.Label42.TabIndex = 151
        Me.Label42.Text = "基礎平面換算係数 cosαt・cosβb"
        '
        'TextBox83
        '
        Me.TextBox83.Location = New System.Drawing.Point(219, 312)
        Me.TextBox83.Name = "TextBox83"
        Me.TextBox83.Size = New System.Drawing.Size(110, 19)
        Me.TextBox83.TabIndex = 152
        Me.TextBox83.Text = "0"
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(4, 334)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(320, 21)
        Me.Button1.TabIndex = 153
        Me.Button1.Text = "クラウニング量 → 曲率半径"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(4, 356)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(320, 21)
        Me.Button2.TabIndex = 154
        Me.Button2.Text = "曲率半径 → クラウニング量"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Panel22
        '
        Me.Panel22.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel22.Controls.Add(Me.Label28)
        Me.Panel22.Controls.Add(Me.TextBox9)
        Me.Panel22.Controls.Add(Me.Label29)
        Me.Panel22.Controls.Add(Me.TextBox10)
        Me.Panel22.Controls.Add(Me.Label30)
        Me.Panel22.Controls.Add(Me.TextBox12)
        Me.Panel22.Controls.Add(Me.Label31)
        Me.Panel22.Controls.Add(Me.TextBox193)
        Me.Panel22.Controls.Add(Me.Label32)
        Me.Panel22.Controls.Add(Me.TextBox194)
        Me.Panel22.Controls.Add(Me.Label33)
        Me.Panel22.Controls.Add(Me.TextBox78)
        Me.Panel22.Controls.Add(Me.Label34)
        Me.Panel22.Controls.Add(Me.TextBox79)
        Me.Panel22.Controls.Add(Me.Label35)
        Me.Panel22.Controls.Add(Me.TextBox18)
        Me.Panel22.Controls.Add(Me.Label36)
        Me.Panel22.Controls.Add(Me.TextBox88)
        Me.Panel22.Controls.Add(Me.Label37)
        Me.Panel22.Controls.Add(Me.TextBox86)
        Me.Panel22.Controls.Add(Me.Label38)
        Me.Panel22.Controls.Add(Me.TextBox84)
        Me.Panel22.Controls.Add(Me.Label39)
        Me.Panel22.Controls.Add(Me.TextBox208)
        Me.Panel22.Controls.Add(Me.Label40)
        Me.Panel22.Controls.Add(Me.TextBox209)
        Me.Panel22.Controls.Add(Me.Label41)
        Me.Panel22.Controls.Add(Me.TextBox87)
        Me.Panel22.Controls.Add(Me.Label42)
        Me.Panel22.Controls.Add(Me.TextBox83)
        Me.Panel22.Controls.Add(Me.Button1)
        Me.Panel22.Controls.Add(Me.Button2)
        Me.Panel22.Location = New System.Drawing.Point(6, 6)
        Me.Panel22.Name = "Panel22"
        Me.Panel22.Size = New System.Drawing.Size(1280, 660)
        Me.Panel22.TabIndex = 155
        '
        'TabPage5
        '
        Me.TabPage5.Controls.Add(Me.Panel22)
        Me.TabPage5.AutoScroll = True
        Me.TabPage5.Location = New System.Drawing.Point(4, 22)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Size = New System.Drawing.Size(1292, 674)
        Me.TabPage5.TabIndex = 156
        Me.TabPage5.Text = "クラウニング"
        Me.TabPage5.UseVisualStyleBackColor = True
        '
        'Label43
        '
        Me.Label43.AutoSize = False
        Me.Label43.Location = New System.Drawing.Point(4, 6)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(210, 16)
        Me.Label43.TabIndex = 157
        Me.Label43.Text = "歯あたり隙間"
        '
        'TextBox8
        '
        Me.TextBox8.Location = New System.Drawing.Point(219, 4)
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New System.Drawing.Size(110, 19)
        Me.TextBox8.TabIndex = 158
        Me.TextBox8.Text = "0.0001"
        '
        'Label44
        '
        Me.Label44.AutoSize = False
        Me.Label44.Location = New System.Drawing.Point(4, 28)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(210, 16)
        Me.Label44.TabIndex = 159
        Me.Label44.Text = "切り下げ歯幅１"
        '
        'TextBox7
        '
        Me.TextBox7.Location = New System.Drawing.Point(219, 26)
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New System.Drawing.Size(110, 19)
        Me.TextBox7.TabIndex = 160
        Me.TextBox7.Text = "0"
        '
        'Label45
        '
        Me.Label45.AutoSize = False
        Me.Label45.Location = New System.Drawing.Point(4, 50)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(210, 16)
        Me.Label45.TabIndex = 161
        Me.Label45.Text = "切り下げ歯幅２"
        '
        'TextBox6
        '
        Me.TextBox6.Location = New System.Drawing.Point(219, 48)
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New System.Drawing.Size(110, 19)
        Me.TextBox6.TabIndex = 162
        Me.TextBox6.Text = "0.01"
        '
        'CheckBox2
        '
        Me.CheckBox2.AutoSize = True
        Me.CheckBox2.Location = New System.Drawing.Point(4, 70)
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Size = New System.Drawing.Size(310, 16)
        Me.CheckBox2.TabIndex = 163
        Me.CheckBox2.Text = "同時解析：会線"
        Me.CheckBox2.UseVisualStyleBackColor = True
        '
        'CheckBox3
        '
        Me.CheckBox3.AutoSize = True
        Me.CheckBox3.Location = New System.Drawing.Point(4, 92)
        Me.CheckBox3.Name = "CheckBox3"
        Me.CheckBox3.Size = New System.Drawing.Size(310, 16)
        Me.CheckBox3.TabIndex = 164
        Me.CheckBox3.Text = "同時解析：歯車１触線"
        Me.CheckBox3.UseVisualStyleBackColor = True
        '
        'CheckBox5
        '
        Me.CheckBox5.AutoSize = True
        Me.CheckBox5.Location = New System.Drawing.Point(4, 114)
        Me.CheckBox5.Name = "CheckBox5"
        Me.CheckBox5.Size = New System.Drawing.Size(310, 16)
        Me.CheckBox5.TabIndex = 165
        Me.CheckBox5.Text = "同時解析：歯車２触線"
        Me.CheckBox5.UseVisualStyleBackColor = True
        '
        'CheckBox6
        '
        Me.CheckBox6.Checked = True
        Me.CheckBox6.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox6.AutoSize = True
        Me.CheckBox6.Location = New System.Drawing.Point(4, 136)
        Me.CheckBox6.Name = "CheckBox6"
        Me.CheckBox6.Size = New System.Drawing.Size(310, 16)
        Me.CheckBox6.TabIndex = 166
        Me.CheckBox6.Text = "同時解析：会線（クラウニング）"
        Me.CheckBox6.UseVisualStyleBackColor = True
        '
        'RadioButton17
        '
        Me.RadioButton17.Checked = True
        Me.RadioButton17.AutoSize = True
        Me.RadioButton17.Location = New System.Drawing.Point(4, 4)
        Me.RadioButton17.Name = "RadioButton17"
        Me.RadioButton17.Size = New System.Drawing.Size(310, 16)
        Me.RadioButton17.TabIndex = 167
        Me.RadioButton17.Text = "歯面１"
        Me.RadioButton17.UseVisualStyleBackColor = True
        '
        'RadioButton18
        '
        Me.RadioButton18.AutoSize = True
        Me.RadioButton18.Location = New System.Drawing.Point(4, 26)
        Me.RadioButton18.Name = "RadioButton18"
        Me.RadioButton18.Size = New System.Drawing.Size(310, 16)
        Me.RadioButton18.TabIndex = 168
        Me.RadioButton18.Text = "歯面２"
        Me.RadioButton18.UseVisualStyleBackColor = True
        '
        'Panel9
        '
        Me.Panel9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel9.Controls.Add(Me.RadioButton17)
        Me.Panel9.Controls.Add(Me.RadioButton18)
        Me.Panel9.Location = New System.Drawing.Point(4, 176)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(320, 52)
        Me.Panel9.TabIndex = 169
        '
        'RadioButton15
        '
        Me.RadioButton15.AutoSize = True
        Me.RadioButton15.Location = New System.Drawing.Point(4, 4)
        Me.RadioButton15.Name = "RadioButton15"
        Me.RadioButton15.Size = New System.Drawing.Size(310, 16)
        Me.RadioButton15.TabIndex = 170
        Me.RadioButton15.Text = "設計基準点"
        Me.RadioButton15.UseVisualStyleBackColor = True
        '
        'RadioButton16
        '
        Me.RadioButton16.Checked = True
        Me.RadioButton16.AutoSize = True
        Me.RadioButton16.Location = New System.Drawing.Point(4, 26)
        Me.RadioButton16.Name = "RadioButton16"
        Me.RadioButton16.Size = New System.Drawing.Size(310, 16)
        Me.RadioButton16.TabIndex = 171
        Me.RadioButton16.Text = "会線"
        Me.RadioButton16.UseVisualStyleBackColor = True
        '
        'Panel11
        '
        Me.Panel11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel11.Controls.Add(Me.RadioButton15)
        Me.Panel11.Controls.Add(Me.RadioButton16)
        Me.Panel11.Location = New System.Drawing.Point(4, 252)
        Me.Panel11.Name = "Panel11"
        Me.Panel11.Size = New System.Drawing.Size(320, 52)
        Me.Panel11.TabIndex = 172
        '
        'RadioButton13
        '
        Me.RadioButton13.Checked = True
        Me.RadioButton13.AutoSize = True
        Me.RadioButton13.Location = New System.Drawing.Point(4, 4)
        Me.RadioButton13.Name = "RadioButton13"
        Me.RadioButton13.Size = New System.Drawing.Size(310, 16)
        Me.RadioButton13.TabIndex = 173
        Me.RadioButton13.Text = "歯車１歯幅"
        Me.RadioButton13.UseVisualStyleBackColor = True
        '
        'RadioButton14
        '
        Me.RadioButton14.AutoSize = True
        Me.RadioButton14.Location = New System.Drawing.Point(4, 26)
        Me.RadioButton14.Name = "RadioButton14"
        Me.RadioButton14.Size = New System.Drawing.Size(310, 16)
        Me.RadioButton14.TabIndex = 174
        Me.RadioButton14.Text = "歯車２歯幅"
        Me.RadioButton14.UseVisualStyleBackColor = True
        '
        'Panel12
        '
        Me.Panel12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel12.Controls.Add(Me.RadioButton13)
        Me.Panel12.Controls.Add(Me.RadioButton14)
        Me.Panel12.Location = New System.Drawing.Point(4, 328)
        Me.Panel12.Name = "Panel12"
        Me.Panel12.Size = New System.Drawing.Size(320, 52)
        Me.Panel12.TabIndex = 175
        '
        'RadioButton19
        '
        Me.RadioButton19.AutoSize = True
        Me.RadioButton19.Location = New System.Drawing.Point(4, 4)
        Me.RadioButton19.Name = "RadioButton19"
        Me.RadioButton19.Size = New System.Drawing.Size(310, 16)
        Me.RadioButton19.TabIndex = 176
        Me.RadioButton19.Text = "簡易評価"
        Me.RadioButton19.UseVisualStyleBackColor = True
        '
        'RadioButton20
        '
        Me.RadioButton20.Checked = True
        Me.RadioButton20.AutoSize = True
        Me.RadioButton20.Location = New System.Drawing.Point(4, 26)
        Me.RadioButton20.Name = "RadioButton20"
        Me.RadioButton20.Size = New System.Drawing.Size(310, 16)
        Me.RadioButton20.TabIndex = 177
        Me.RadioButton20.Text = "詳細評価"
        Me.RadioButton20.UseVisualStyleBackColor = True
        '
        'Panel13
        '
        Me.Panel13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel13.Controls.Add(Me.RadioButton19)
        Me.Panel13.Controls.Add(Me.RadioButton20)
        Me.Panel13.Location = New System.Drawing.Point(4, 404)
        Me.Panel13.Name = "Panel13"
        Me.Panel13.Size = New System.Drawing.Size(320, 52)
        Me.Panel13.TabIndex = 178
        '
        'Label174
        '
        Me.Label174.AutoSize = False
        Me.Label174.Location = New System.Drawing.Point(4, 158)
        Me.Label174.Name = "Label174"
        Me.Label174.Size = New System.Drawing.Size(320, 16)
        Me.Label174.TabIndex = 473
        Me.Label174.Text = "歯面選択"
        '
        'Label175
        '
        Me.Label175.AutoSize = False
        Me.Label175.Location = New System.Drawing.Point(4, 234)
        Me.Label175.Name = "Label175"
        Me.Label175.Size = New System.Drawing.Size(320, 16)
        Me.Label175.TabIndex = 474
        Me.Label175.Text = "場所選択"
        '
        'Label176
        '
        Me.Label176.AutoSize = False
        Me.Label176.Location = New System.Drawing.Point(4, 310)
        Me.Label176.Name = "Label176"
        Me.Label176.Size = New System.Drawing.Size(320, 16)
        Me.Label176.TabIndex = 475
        Me.Label176.Text = "切り下げ"
        '
        'Label177
        '
        Me.Label177.AutoSize = False
        Me.Label177.Location = New System.Drawing.Point(4, 386)
        Me.Label177.Name = "Label177"
        Me.Label177.Size = New System.Drawing.Size(320, 16)
        Me.Label177.TabIndex = 476
        Me.Label177.Text = "評価方法選択（クラウニング）"
        '
        'Panel29
        '
        Me.Panel29.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel29.Controls.Add(Me.Label43)
        Me.Panel29.Controls.Add(Me.TextBox8)
        Me.Panel29.Controls.Add(Me.Label44)
        Me.Panel29.Controls.Add(Me.TextBox7)
        Me.Panel29.Controls.Add(Me.Label45)
        Me.Panel29.Controls.Add(Me.TextBox6)
        Me.Panel29.Controls.Add(Me.CheckBox2)
        Me.Panel29.Controls.Add(Me.CheckBox3)
        Me.Panel29.Controls.Add(Me.CheckBox5)
        Me.Panel29.Controls.Add(Me.CheckBox6)
        Me.Panel29.Controls.Add(Me.Label174)
        Me.Panel29.Controls.Add(Me.Panel9)
        Me.Panel29.Controls.Add(Me.Label175)
        Me.Panel29.Controls.Add(Me.Panel11)
        Me.Panel29.Controls.Add(Me.Label176)
        Me.Panel29.Controls.Add(Me.Panel12)
        Me.Panel29.Controls.Add(Me.Label177)
        Me.Panel29.Controls.Add(Me.Panel13)
        Me.Panel29.Location = New System.Drawing.Point(6, 6)
        Me.Panel29.Name = "Panel29"
        Me.Panel29.Size = New System.Drawing.Size(1280, 660)
        Me.Panel29.TabIndex = 179
        '
        'TabPage6
        '
        Me.TabPage6.Controls.Add(Me.Panel29)
        Me.TabPage6.AutoScroll = True
        Me.TabPage6.Location = New System.Drawing.Point(4, 22)
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.Size = New System.Drawing.Size(1292, 674)
        Me.TabPage6.TabIndex = 180
        Me.TabPage6.Text = "歯あたり・切り下げ"
        Me.TabPage6.UseVisualStyleBackColor = True
        '
        'Label46
        '
        Me.Label46.AutoSize = False
        Me.Label46.Location = New System.Drawing.Point(4, 6)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(210, 16)
        Me.Label46.TabIndex = 181
        Me.Label46.Text = "解析範囲１ 始"
        '
        'TextBox38
        '
        Me.TextBox38.Location = New System.Drawing.Point(219, 4)
        Me.TextBox38.Name = "TextBox38"
        Me.TextBox38.Size = New System.Drawing.Size(110, 19)
        Me.TextBox38.TabIndex = 182
        Me.TextBox38.Text = "0"
        '
        'Label47
        '
        Me.Label47.AutoSize = False
        Me.Label47.Location = New System.Drawing.Point(4, 28)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(210, 16)
        Me.Label47.TabIndex = 183
        Me.Label47.Text = "解析範囲１ 終"
        '
        'TextBox40
        '
        Me.TextBox40.Location = New System.Drawing.Point(219, 26)
        Me.TextBox40.Name = "TextBox40"
        Me.TextBox40.Size = New System.Drawing.Size(110, 19)
        Me.TextBox40.TabIndex = 184
        Me.TextBox40.Text = "0"
        '
        'Label48
        '
        Me.Label48.AutoSize = False
        Me.Label48.Location = New System.Drawing.Point(4, 50)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(210, 16)
        Me.Label48.TabIndex = 185
        Me.Label48.Text = "解析範囲２ 始"
        '
        'TextBox34
        '
        Me.TextBox34.Location = New System.Drawing.Point(219, 48)
        Me.TextBox34.Name = "TextBox34"
        Me.TextBox34.Size = New System.Drawing.Size(110, 19)
        Me.TextBox34.TabIndex = 186
        Me.TextBox34.Text = "0"
        '
        'Label49
        '
        Me.Label49.AutoSize = False
        Me.Label49.Location = New System.Drawing.Point(4, 72)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(210, 16)
        Me.Label49.TabIndex = 187
        Me.Label49.Text = "解析範囲２ 終"
        '
        'TextBox39
        '
        Me.TextBox39.Location = New System.Drawing.Point(219, 70)
        Me.TextBox39.Name = "TextBox39"
        Me.TextBox39.Size = New System.Drawing.Size(110, 19)
        Me.TextBox39.TabIndex = 188
        Me.TextBox39.Text = "0"
        '
        'Label50
        '
        Me.Label50.AutoSize = False
        Me.Label50.Location = New System.Drawing.Point(4, 94)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(210, 16)
        Me.Label50.TabIndex = 189
        Me.Label50.Text = "回転角"
        '
        'TextBox28
        '
        Me.TextBox28.Location = New System.Drawing.Point(219, 92)
        Me.TextBox28.Name = "TextBox28"
        Me.TextBox28.Size = New System.Drawing.Size(110, 19)
        Me.TextBox28.TabIndex = 190
        Me.TextBox28.Text = "0"
        '
        'Label51
        '
        Me.Label51.AutoSize = False
        Me.Label51.Location = New System.Drawing.Point(4, 116)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(210, 16)
        Me.Label51.TabIndex = 191
        Me.Label51.Text = "接触点 Z"
        '
        'TextBox29
        '
        Me.TextBox29.Location = New System.Drawing.Point(219, 114)
        Me.TextBox29.Name = "TextBox29"
        Me.TextBox29.Size = New System.Drawing.Size(110, 19)
        Me.TextBox29.TabIndex = 192
        Me.TextBox29.Text = "0"
        '
        'Label52
        '
        Me.Label52.AutoSize = False
        Me.Label52.Location = New System.Drawing.Point(4, 138)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(210, 16)
        Me.Label52.TabIndex = 193
        Me.Label52.Text = "接触点 X"
        '
        'TextBox32
        '
        Me.TextBox32.Location = New System.Drawing.Point(219, 136)
        Me.TextBox32.Name = "TextBox32"
        Me.TextBox32.Size = New System.Drawing.Size(110, 19)
        Me.TextBox32.TabIndex = 194
        Me.TextBox32.Text = "0"
        '
        'Label53
        '
        Me.Label53.AutoSize = False
        Me.Label53.Location = New System.Drawing.Point(4, 160)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(210, 16)
        Me.Label53.TabIndex = 195
        Me.Label53.Text = "接触点 Y"
        '
        'TextBox33
        '
        Me.TextBox33.Location = New System.Drawing.Point(219, 158)
        Me.TextBox33.Name = "TextBox33"
        Me.TextBox33.Size = New System.Drawing.Size(110, 19)
        Me.TextBox33.TabIndex = 196
        Me.TextBox33.Text = "0"
        '
        'Label54
        '
        Me.Label54.AutoSize = False
        Me.Label54.Location = New System.Drawing.Point(4, 182)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(210, 16)
        Me.Label54.TabIndex = 197
        Me.Label54.Text = "法線 n1"
        '
        'TextBox37
        '
        Me.TextBox37.Location = New System.Drawing.Point(219, 180)
        Me.TextBox37.Name = "TextBox37"
        Me.TextBox37.Size = New System.Drawing.Size(110, 19)
        Me.TextBox37.TabIndex = 198
        Me.TextBox37.Text = "0"
        '
        'Label55
        '
        Me.Label55.AutoSize = False
        Me.Label55.Location = New System.Drawing.Point(4, 204)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(210, 16)
        Me.Label55.TabIndex = 199
        Me.Label55.Text = "法線 n2"
        '
        'TextBox35
        '
        Me.TextBox35.Location = New System.Drawing.Point(219, 202)
        Me.TextBox35.Name = "TextBox35"
        Me.TextBox35.Size = New System.Drawing.Size(110, 19)
        Me.TextBox35.TabIndex = 200
        Me.TextBox35.Text = "0"
        '
        'Label56
        '
        Me.Label56.AutoSize = False
        Me.Label56.Location = New System.Drawing.Point(4, 226)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(210, 16)
        Me.Label56.TabIndex = 201
        Me.Label56.Text = "法線 n3"
        '
        'TextBox36
        '
        Me.TextBox36.Location = New System.Drawing.Point(219, 224)
        Me.TextBox36.Name = "TextBox36"
        Me.TextBox36.Size = New System.Drawing.Size(110, 19)
        Me.TextBox36.TabIndex = 202
        Me.TextBox36.Text = "0"
        '
        'Label57
        '
        Me.Label57.AutoSize = False
        Me.Label57.Location = New System.Drawing.Point(4, 248)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(210, 16)
        Me.Label57.TabIndex = 203
        Me.Label57.Text = "角速度比"
        '
        'TextBox53
        '
        Me.TextBox53.Location = New System.Drawing.Point(219, 246)
        Me.TextBox53.Name = "TextBox53"
        Me.TextBox53.Size = New System.Drawing.Size(110, 19)
        Me.TextBox53.TabIndex = 204
        Me.TextBox53.Text = "0"
        '
        'Label58
        '
        Me.Label58.AutoSize = False
        Me.Label58.Location = New System.Drawing.Point(4, 270)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(210, 16)
        Me.Label58.TabIndex = 205
        Me.Label58.Text = "すべり率１"
        '
        'TextBox54
        '
        Me.TextBox54.Location = New System.Drawing.Point(219, 268)
        Me.TextBox54.Name = "TextBox54"
        Me.TextBox54.Size = New System.Drawing.Size(110, 19)
        Me.TextBox54.TabIndex = 206
        Me.TextBox54.Text = "0"
        '
        'Label59
        '
        Me.Label59.AutoSize = False
        Me.Label59.Location = New System.Drawing.Point(4, 292)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(210, 16)
        Me.Label59.TabIndex = 207
        Me.Label59.Text = "すべり率２"
        '
        'TextBox52
        '
        Me.TextBox52.Location = New System.Drawing.Point(219, 290)
        Me.TextBox52.Name = "TextBox52"
        Me.TextBox52.Size = New System.Drawing.Size(110, 19)
        Me.TextBox52.TabIndex = 208
        Me.TextBox52.Text = "0"
        '
        'Label60
        '
        Me.Label60.AutoSize = False
        Me.Label60.Location = New System.Drawing.Point(4, 314)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(210, 16)
        Me.Label60.TabIndex = 209
        Me.Label60.Text = "相対曲率"
        '
        'TextBox57
        '
        Me.TextBox57.Location = New System.Drawing.Point(219, 312)
        Me.TextBox57.Name = "TextBox57"
        Me.TextBox57.Size = New System.Drawing.Size(110, 19)
        Me.TextBox57.TabIndex = 210
        Me.TextBox57.Text = "0"
        '
        'Label61
        '
        Me.Label61.AutoSize = False
        Me.Label61.Location = New System.Drawing.Point(4, 336)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(210, 16)
        Me.Label61.TabIndex = 211
        Me.Label61.Text = "速度１"
        '
        'TextBox72
        '
        Me.TextBox72.Location = New System.Drawing.Point(219, 334)
        Me.TextBox72.Name = "TextBox72"
        Me.TextBox72.Size = New System.Drawing.Size(110, 19)
        Me.TextBox72.TabIndex = 212
        Me.TextBox72.Text = "0"
        '
        'Label62
        '
        Me.Label62.AutoSize = False
        Me.Label62.Location = New System.Drawing.Point(4, 358)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(210, 16)
        Me.Label62.TabIndex = 213
        Me.Label62.Text = "速度２"
        '
        'TextBox71
        '
        Me.TextBox71.Location = New System.Drawing.Point(219, 356)
        Me.TextBox71.Name = "TextBox71"
        Me.TextBox71.Size = New System.Drawing.Size(110, 19)
        Me.TextBox71.TabIndex = 214
        Me.TextBox71.Text = "0"
        '
        'Panel38
        '
        Me.Panel38.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel38.Controls.Add(Me.Label46)
        Me.Panel38.Controls.Add(Me.TextBox38)
        Me.Panel38.Controls.Add(Me.Label47)
        Me.Panel38.Controls.Add(Me.TextBox40)
        Me.Panel38.Controls.Add(Me.Label48)
        Me.Panel38.Controls.Add(Me.TextBox34)
        Me.Panel38.Controls.Add(Me.Label49)
        Me.Panel38.Controls.Add(Me.TextBox39)
        Me.Panel38.Controls.Add(Me.Label50)
        Me.Panel38.Controls.Add(Me.TextBox28)
        Me.Panel38.Controls.Add(Me.Label51)
        Me.Panel38.Controls.Add(Me.TextBox29)
        Me.Panel38.Controls.Add(Me.Label52)
        Me.Panel38.Controls.Add(Me.TextBox32)
        Me.Panel38.Controls.Add(Me.Label53)
        Me.Panel38.Controls.Add(Me.TextBox33)
        Me.Panel38.Controls.Add(Me.Label54)
        Me.Panel38.Controls.Add(Me.TextBox37)
        Me.Panel38.Controls.Add(Me.Label55)
        Me.Panel38.Controls.Add(Me.TextBox35)
        Me.Panel38.Controls.Add(Me.Label56)
        Me.Panel38.Controls.Add(Me.TextBox36)
        Me.Panel38.Controls.Add(Me.Label57)
        Me.Panel38.Controls.Add(Me.TextBox53)
        Me.Panel38.Controls.Add(Me.Label58)
        Me.Panel38.Controls.Add(Me.TextBox54)
        Me.Panel38.Controls.Add(Me.Label59)
        Me.Panel38.Controls.Add(Me.TextBox52)
        Me.Panel38.Controls.Add(Me.Label60)
        Me.Panel38.Controls.Add(Me.TextBox57)
        Me.Panel38.Controls.Add(Me.Label61)
        Me.Panel38.Controls.Add(Me.TextBox72)
        Me.Panel38.Controls.Add(Me.Label62)
        Me.Panel38.Controls.Add(Me.TextBox71)
        Me.Panel38.Location = New System.Drawing.Point(6, 6)
        Me.Panel38.Name = "Panel38"
        Me.Panel38.Size = New System.Drawing.Size(1280, 660)
        Me.Panel38.TabIndex = 215
        '
        'TabPage7
        '
        Me.TabPage7.Controls.Add(Me.Panel38)
        Me.TabPage7.AutoScroll = True
        Me.TabPage7.Location = New System.Drawing.Point(4, 22)
        Me.TabPage7.Name = "TabPage7"
        Me.TabPage7.Size = New System.Drawing.Size(1292, 674)
        Me.TabPage7.TabIndex = 216
        Me.TabPage7.Text = "解析範囲・結果"
        Me.TabPage7.UseVisualStyleBackColor = True
        '
        'Label63
        '
        Me.Label63.AutoSize = False
        Me.Label63.Location = New System.Drawing.Point(4, 6)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(210, 16)
        Me.Label63.TabIndex = 217
        Me.Label63.Text = "設計 直線修正高さ１ [mm]"
        '
        'TextBox169
        '
        Me.TextBox169.Location = New System.Drawing.Point(219, 4)
        Me.TextBox169.Name = "TextBox169"
        Me.TextBox169.Size = New System.Drawing.Size(110, 19)
        Me.TextBox169.TabIndex = 218
        Me.TextBox169.Text = "0"
        '
        'Label64
        '
        Me.Label64.AutoSize = False
        Me.Label64.Location = New System.Drawing.Point(4, 28)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(210, 16)
        Me.Label64.TabIndex = 219
        Me.Label64.Text = "設計 直線修正高さ２ [mm]"
        '
        'TextBox168
        '
        Me.TextBox168.Location = New System.Drawing.Point(219, 26)
        Me.TextBox168.Name = "TextBox168"
        Me.TextBox168.Size = New System.Drawing.Size(110, 19)
        Me.TextBox168.TabIndex = 220
        Me.TextBox168.Text = "0"
        '
        'Label65
        '
        Me.Label65.AutoSize = False
        Me.Label65.Location = New System.Drawing.Point(4, 50)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(210, 16)
        Me.Label65.TabIndex = 221
        Me.Label65.Text = "設計 直線修正量（歯先）１ [mm]"
        '
        'TextBox167
        '
        Me.TextBox167.Location = New System.Drawing.Point(219, 48)
        Me.TextBox167.Name = "TextBox167"
        Me.TextBox167.Size = New System.Drawing.Size(110, 19)
        Me.TextBox167.TabIndex = 222
        Me.TextBox167.Text = "0"
        '
        'Label66
        '
        Me.Label66.AutoSize = False
        Me.Label66.Location = New System.Drawing.Point(4, 72)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(210, 16)
        Me.Label66.TabIndex = 223
        Me.Label66.Text = "設計 直線修正量（歯先）２ [mm]"
        '
        'TextBox166
        '
        Me.TextBox166.Location = New System.Drawing.Point(219, 70)
        Me.TextBox166.Name = "TextBox166"
        Me.TextBox166.Size = New System.Drawing.Size(110, 19)
        Me.TextBox166.TabIndex = 224
        Me.TextBox166.Text = "0"
        '
        'Label67
        '
        Me.Label67.AutoSize = False
        Me.Label67.Location = New System.Drawing.Point(4, 94)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(210, 16)
        Me.Label67.TabIndex = 225
        Me.Label67.Text = "設計 円弧修正高さ１ [mm]"
        '
        'TextBox165
        '
        Me.TextBox165.Location = New System.Drawing.Point(219, 92)
        Me.TextBox165.Name = "TextBox165"
        Me.TextBox165.Size = New System.Drawing.Size(110, 19)
        Me.TextBox165.TabIndex = 226
        Me.TextBox165.Text = "0"
        '
        'Label68
        '
        Me.Label68.AutoSize = False
        Me.Label68.Location = New System.Drawing.Point(4, 116)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(210, 16)
        Me.Label68.TabIndex = 227
        Me.Label68.Text = "設計 円弧修正高さ２ [mm]"
        '
        'TextBox163
        '
        Me.TextBox163.Location = New System.Drawing.Point(219, 114)
        Me.TextBox163.Name = "TextBox163"
        Me.TextBox163.Size = New System.Drawing.Size(110, 19)
        Me.TextBox163.TabIndex = 228
        Me.TextBox163.Text = "0"
        '
        'Label69
        '
        Me.Label69.AutoSize = False
        Me.Label69.Location = New System.Drawing.Point(4, 138)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(210, 16)
        Me.Label69.TabIndex = 229
        Me.Label69.Text = "設計 円弧半径１ [mm]"
        '
        'TextBox188
        '
        Me.TextBox188.Location = New System.Drawing.Point(219, 136)
        Me.TextBox188.Name = "TextBox188"
        Me.TextBox188.Size = New System.Drawing.Size(110, 19)
        Me.TextBox188.TabIndex = 230
        Me.TextBox188.Text = "0"
        '
        'Label70
        '
        Me.Label70.AutoSize = False
        Me.Label70.Location = New System.Drawing.Point(4, 160)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(210, 16)
        Me.Label70.TabIndex = 231
        Me.Label70.Text = "設計 円弧半径２ [mm]"
        '
        'TextBox187
        '
        Me.TextBox187.Location = New System.Drawing.Point(219, 158)
        Me.TextBox187.Name = "TextBox187"
        Me.TextBox187.Size = New System.Drawing.Size(110, 19)
        Me.TextBox187.TabIndex = 232
        Me.TextBox187.Text = "0"
        '
        'Label71
        '
        Me.Label71.AutoSize = False
        Me.Label71.Location = New System.Drawing.Point(4, 182)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(210, 16)
        Me.Label71.TabIndex = 233
        Me.Label71.Text = "設計図 直線修正開始直径１ [mm]"
        '
        'TextBox164
        '
        Me.TextBox164.Location = New System.Drawing.Point(219, 180)
        Me.TextBox164.Name = "TextBox164"
        Me.TextBox164.Size = New System.Drawing.Size(110, 19)
        Me.TextBox164.TabIndex = 234
        Me.TextBox164.Text = "0"
        '
        'Label72
        '
        Me.Label72.AutoSize = False
        Me.Label72.Location = New System.Drawing.Point(4, 204)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(210, 16)
        Me.Label72.TabIndex = 235
        Me.Label72.Text = "設計図 直線修正開始直径２ [mm]"
        '
        'TextBox162
        '
        Me.TextBox162.Location = New System.Drawing.Point(219, 202)
        Me.TextBox162.Name = "TextBox162"
        Me.TextBox162.Size = New System.Drawing.Size(110, 19)
        Me.TextBox162.TabIndex = 236
        Me.TextBox162.Text = "0"
        '
        'Label73
        '
        Me.Label73.AutoSize = False
        Me.Label73.Location = New System.Drawing.Point(4, 226)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(210, 16)
        Me.Label73.TabIndex = 237
        Me.Label73.Text = "設計図 直線修正量１ [μm]"
        '
        'TextBox186
        '
        Me.TextBox186.Location = New System.Drawing.Point(219, 224)
        Me.TextBox186.Name = "TextBox186"
        Me.TextBox186.Size = New System.Drawing.Size(110, 19)
        Me.TextBox186.TabIndex = 238
        Me.TextBox186.Text = "0"
        '
        'Label74
        '
        Me.Label74.AutoSize = False
        Me.Label74.Location = New System.Drawing.Point(4, 248)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(210, 16)
        Me.Label74.TabIndex = 239
        Me.Label74.Text = "設計図 直線修正量２ [μm]"
        '
        'TextBox184
        '
        Me.TextBox184.Location = New System.Drawing.Point(219, 246)
        Me.TextBox184.Name = "TextBox184"
        Me.TextBox184.Size = New System.Drawing.Size(110, 19)
        Me.TextBox184.TabIndex = 240
        Me.TextBox184.Text = "0"
        '
        'Label75
        '
        Me.Label75.AutoSize = False
        Me.Label75.Location = New System.Drawing.Point(4, 270)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(210, 16)
        Me.Label75.TabIndex = 241
        Me.Label75.Text = "設計図 円弧修正開始直径１ [mm]"
        '
        'TextBox185
        '
        Me.TextBox185.Location = New System.Drawing.Point(219, 268)
        Me.TextBox185.Name = "TextBox185"
        Me.TextBox185.Size = New System.Drawing.Size(110, 19)
        Me.TextBox185.TabIndex = 242
        Me.TextBox185.Text = "0"
        '
        'Label76
        '
        Me.Label76.AutoSize = False
        Me.Label76.Location = New System.Drawing.Point(4, 292)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(210, 16)
        Me.Label76.TabIndex = 243
        Me.Label76.Text = "設計図 円弧修正開始直径２ [mm]"
        '
        'TextBox183
        '
        Me.TextBox183.Location = New System.Drawing.Point(219, 290)
        Me.TextBox183.Name = "TextBox183"
        Me.TextBox183.Size = New System.Drawing.Size(110, 19)
        Me.TextBox183.TabIndex = 244
        Me.TextBox183.Text = "0"
        '
        'Label77
        '
        Me.Label77.AutoSize = False
        Me.Label77.Location = New System.Drawing.Point(4, 314)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(210, 16)
        Me.Label77.TabIndex = 245
        Me.Label77.Text = "設計図 円弧半径１ [mm]"
        '
        'TextBox179
        '
        Me.TextBox179.Location = New System.Drawing.Point(219, 312)
        Me.TextBox179.Name = "TextBox179"
        Me.TextBox179.Size = New System.Drawing.Size(110, 19)
        Me.TextBox179.TabIndex = 246
        Me.TextBox179.Text = "0"
        '
        'Label78
        '
        Me.Label78.AutoSize = False
        Me.Label78.Location = New System.Drawing.Point(4, 336)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(210, 16)
        Me.Label78.TabIndex = 247
        Me.Label78.Text = "設計図 円弧半径２ [mm]"
        '
        'TextBox181
        '
        Me.TextBox181.Location = New System.Drawing.Point(219, 334)
        Me.TextBox181.Name = "TextBox181"
        Me.TextBox181.Size = New System.Drawing.Size(110, 19)
        Me.TextBox181.TabIndex = 248
        Me.TextBox181.Text = "0"
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(4, 356)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(320, 21)
        Me.Button3.TabIndex = 249
        Me.Button3.Text = "解析諸元 → 設計諸元・設計図"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(4, 378)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(320, 21)
        Me.Button4.TabIndex = 250
        Me.Button4.Text = "設計図 → 設計諸元・解析諸元"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Panel65
        '
        Me.Panel65.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel65.Controls.Add(Me.Label63)
        Me.Panel65.Controls.Add(Me.TextBox169)
        Me.Panel65.Controls.Add(Me.Label64)
        Me.Panel65.Controls.Add(Me.TextBox168)
        Me.Panel65.Controls.Add(Me.Label65)
        Me.Panel65.Controls.Add(Me.TextBox167)
        Me.Panel65.Controls.Add(Me.Label66)
        Me.Panel65.Controls.Add(Me.TextBox166)
        Me.Panel65.Controls.Add(Me.Label67)
        Me.Panel65.Controls.Add(Me.TextBox165)
        Me.Panel65.Controls.Add(Me.Label68)
        Me.Panel65.Controls.Add(Me.TextBox163)
        Me.Panel65.Controls.Add(Me.Label69)
        Me.Panel65.Controls.Add(Me.TextBox188)
        Me.Panel65.Controls.Add(Me.Label70)
        Me.Panel65.Controls.Add(Me.TextBox187)
        Me.Panel65.Controls.Add(Me.Label71)
        Me.Panel65.Controls.Add(Me.TextBox164)
        Me.Panel65.Controls.Add(Me.Label72)
        Me.Panel65.Controls.Add(Me.TextBox162)
        Me.Panel65.Controls.Add(Me.Label73)
        Me.Panel65.Controls.Add(Me.TextBox186)
        Me.Panel65.Controls.Add(Me.Label74)
        Me.Panel65.Controls.Add(Me.TextBox184)
        Me.Panel65.Controls.Add(Me.Label75)
        Me.Panel65.Controls.Add(Me.TextBox185)
        Me.Panel65.Controls.Add(Me.Label76)
        Me.Panel65.Controls.Add(Me.TextBox183)
        Me.Panel65.Controls.Add(Me.Label77)
        Me.Panel65.Controls.Add(Me.TextBox179)
        Me.Panel65.Controls.Add(Me.Label78)
        Me.Panel65.Controls.Add(Me.TextBox181)
        Me.Panel65.Controls.Add(Me.Button3)
        Me.Panel65.Controls.Add(Me.Button4)
        Me.Panel65.Location = New System.Drawing.Point(6, 6)
        Me.Panel65.Name = "Panel65"
        Me.Panel65.Size = New System.Drawing.Size(1280, 660)
        Me.Panel65.TabIndex = 251
        '
        'TabPage8
        '
        Me.TabPage8.Controls.Add(Me.Panel65)
        Me.TabPage8.AutoScroll = True
        Me.TabPage8.Location = New System.Drawing.Point(4, 22)
        Me.TabPage8.Name = "TabPage8"
        Me.TabPage8.Size = New System.Drawing.Size(1292, 674)
        Me.TabPage8.TabIndex = 252
        Me.TabPage8.Text = "歯形修正（設計・設計図）"
        Me.TabPage8.UseVisualStyleBackColor = True
        '
        'Label79
        '
        Me.Label79.AutoSize = False
        Me.Label79.Location = New System.Drawing.Point(4, 6)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(210, 16)
        Me.Label79.TabIndex = 253
        Me.Label79.Text = "TextBox89"
        '
        'TextBox89
        '
        Me.TextBox89.Location = New System.Drawing.Point(219, 4)
        Me.TextBox89.Name = "TextBox89"
        Me.TextBox89.Size = New System.Drawing.Size(110, 19)
        Me.TextBox89.TabIndex = 254
        Me.TextBox89.Text = "0"
        '
        'Label80
        '
        Me.Label80.AutoSize = False
        Me.Label80.Location = New System.Drawing.Point(4, 28)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(210, 16)
        Me.Label80.TabIndex = 255
        Me.Label80.Text = "TextBox90"
        '
        'TextBox90
        '
        Me.TextBox90.Location = New System.Drawing.Point(219, 26)
        Me.TextBox90.Name = "TextBox90"
        Me.TextBox90.Size = New System.Drawing.Size(110, 19)
        Me.TextBox90.TabIndex = 256
        Me.TextBox90.Text = "0"
        '
        'Label81
        '
        Me.Label81.AutoSize = False
        Me.Label81.Location = New System.Drawing.Point(4, 50)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(210, 16)
        Me.Label81.TabIndex = 257
        Me.Label81.Text = "TextBox91"
        '
        'TextBox91
        '
        Me.TextBox91.Location = New System.Drawing.Point(219, 48)
        Me.TextBox91.Name = "TextBox91"
        Me.TextBox91.Size = New System.Drawing.Size(110, 19)
        Me.TextBox91.TabIndex = 258
        Me.TextBox91.Text = "0"
        '
        'Label82
        '
        Me.Label82.AutoSize = False
        Me.Label82.Location = New System.Drawing.Point(4, 72)
        Me.Label82.Name = "Label82"
        Me.Label82.Size = New System.Drawing.Size(210, 16)
        Me.Label82.TabIndex = 259
        Me.Label82.Text = "TextBox92"
        '
        'TextBox92
        '
        Me.TextBox92.Location = New System.Drawing.Point(219, 70)
        Me.TextBox92.Name = "TextBox92"
        Me.TextBox92.Size = New System.Drawing.Size(110, 19)
        Me.TextBox92.TabIndex = 260
        Me.TextBox92.Text = "0"
        '
        'Label83
        '
        Me.Label83.AutoSize = False
        Me.Label83.Location = New System.Drawing.Point(4, 94)
        Me.Label83.Name = "Label83"
        Me.Label83.Size = New System.Drawing.Size(210, 16)
        Me.Label83.TabIndex = 261
        Me.Label83.Text = "TextBox111"
        '
        'TextBox111
        '
        Me.TextBox111.Location = New System.Drawing.Point(219, 92)
        Me.TextBox111.Name = "TextBox111"
        Me.TextBox111.Size = New System.Drawing.Size(110, 19)
        Me.TextBox111.TabIndex = 262
        Me.TextBox111.Text = "0"
        '
        'Label84
        '
        Me.Label84.AutoSize = False
        Me.Label84.Location = New System.Drawing.Point(4, 116)
        Me.Label84.Name = "Label84"
        Me.Label84.Size = New System.Drawing.Size(210, 16)
        Me.Label84.TabIndex = 263
        Me.Label84.Text = "TextBox112"
        '
        'TextBox112
        '
        Me.TextBox112.Location = New System.Drawing.Point(219, 114)
        Me.TextBox112.Name = "TextBox112"
        Me.TextBox112.Size = New System.Drawing.Size(110, 19)
        Me.TextBox112.TabIndex = 264
        Me.TextBox112.Text = "0"
        '
        'Label85
        '
        Me.Label85.AutoSize = False
        Me.Label85.Location = New System.Drawing.Point(4, 138)
        Me.Label85.Name = "Label85"
        Me.Label85.Size = New System.Drawing.Size(210, 16)
        Me.Label85.TabIndex = 265
        Me.Label85.Text = "TextBox120"
        '
        'TextBox120
        '
        Me.TextBox120.Location = New System.Drawing.Point(219, 136)
        Me.TextBox120.Name = "TextBox120"
        Me.TextBox120.Size = New System.Drawing.Size(110, 19)
        Me.TextBox120.TabIndex = 266
        Me.TextBox120.Text = "0"
        '
        'Label86
        '
        Me.Label86.AutoSize = False
        Me.Label86.Location = New System.Drawing.Point(4, 160)
        Me.Label86.Name = "Label86"
        Me.Label86.Size = New System.Drawing.Size(210, 16)
        Me.Label86.TabIndex = 267
        Me.Label86.Text = "TextBox121"
        '
        'TextBox121
        '
        Me.TextBox121.Location = New System.Drawing.Point(219, 158)
        Me.TextBox121.Name = "TextBox121"
        Me.TextBox121.Size = New System.Drawing.Size(110, 19)
        Me.TextBox121.TabIndex = 268
        Me.TextBox121.Text = "0"
        '
        'Label87
        '
        Me.Label87.AutoSize = False
        Me.Label87.Location = New System.Drawing.Point(4, 182)
        Me.Label87.Name = "Label87"
        Me.Label87.Size = New System.Drawing.Size(210, 16)
        Me.Label87.TabIndex = 269
        Me.Label87.Text = "TextBox122"
        '
        'TextBox122
        '
        Me.TextBox122.Location = New System.Drawing.Point(219, 180)
        Me.TextBox122.Name = "TextBox122"
        Me.TextBox122.Size = New System.Drawing.Size(110, 19)
        Me.TextBox122.TabIndex = 270
        Me.TextBox122.Text = "0"
        '
        'Label88
        '
        Me.Label88.AutoSize = False
        Me.Label88.Location = New System.Drawing.Point(4, 204)
        Me.Label88.Name = "Label88"
        Me.Label88.Size = New System.Drawing.Size(210, 16)
        Me.Label88.TabIndex = 271
        Me.Label88.Text = "TextBox123"
        '
        'TextBox123
        '
        Me.TextBox123.Location = New System.Drawing.Point(219, 202)
        Me.TextBox123.Name = "TextBox123"
        Me.TextBox123.Size = New System.Drawing.Size(110, 19)
        Me.TextBox123.TabIndex = 272
        Me.TextBox123.Text = "0"
        '
        'Label89
        '
        Me.Label89.AutoSize = False
        Me.Label89.Location = New System.Drawing.Point(4, 226)
        Me.Label89.Name = "Label89"
        Me.Label89.Size = New System.Drawing.Size(210, 16)
        Me.Label89.TabIndex = 273
        Me.Label89.Text = "TextBox124"
        '
        'TextBox124
        '
        Me.TextBox124.Location = New System.Drawing.Point(219, 224)
        Me.TextBox124.Name = "TextBox124"
        Me.TextBox124.Size = New System.Drawing.Size(110, 19)
        Me.TextBox124.TabIndex = 274
        Me.TextBox124.Text = "0"
        '
        'Label90
        '
        Me.Label90.AutoSize = False
        Me.Label90.Location = New System.Drawing.Point(4, 248)
        Me.Label90.Name = "Label90"
        Me.Label90.Size = New System.Drawing.Size(210, 16)
        Me.Label90.TabIndex = 275
        Me.Label90.Text = "TextBox125"
        '
        'TextBox125
        '
        Me.TextBox125.Location = New System.Drawing.Point(219, 246)
        Me.TextBox125.Name = "TextBox125"
        Me.TextBox125.Size = New System.Drawing.Size(110, 19)
        Me.TextBox125.TabIndex = 276
        Me.TextBox125.Text = "0"
        '
        'Label91
        '
        Me.Label91.AutoSize = False
        Me.Label91.Location = New System.Drawing.Point(4, 270)
        Me.Label91.Name = "Label91"
        Me.Label91.Size = New System.Drawing.Size(210, 16)
        Me.Label91.TabIndex = 277
        Me.Label91.Text = "TextBox126"
        '
        'TextBox126
        '
        Me.TextBox126.Location = New System.Drawing.Point(219, 268)
        Me.TextBox126.Name = "TextBox126"
        Me.TextBox126.Size = New System.Drawing.Size(110, 19)
        Me.TextBox126.TabIndex = 278
        Me.TextBox126.Text = "0"
        '
        'Label92
        '
        Me.Label92.AutoSize = False
        Me.Label92.Location = New System.Drawing.Point(4, 292)
        Me.Label92.Name = "Label92"
        Me.Label92.Size = New System.Drawing.Size(210, 16)
        Me.Label92.TabIndex = 279
        Me.Label92.Text = "TextBox127"
        '
        'TextBox127
        '
        Me.TextBox127.Location = New System.Drawing.Point(219, 290)
        Me.TextBox127.Name = "TextBox127"
        Me.TextBox127.Size = New System.Drawing.Size(110, 19)
        Me.TextBox127.TabIndex = 280
        Me.TextBox127.Text = "0"
        '
        'Label93
        '
        Me.Label93.AutoSize = False
        Me.Label93.Location = New System.Drawing.Point(4, 314)
        Me.Label93.Name = "Label93"
        Me.Label93.Size = New System.Drawing.Size(210, 16)
        Me.Label93.TabIndex = 281
        Me.Label93.Text = "TextBox128"
        '
        'TextBox128
        '
        Me.TextBox128.Location = New System.Drawing.Point(219, 312)
        Me.TextBox128.Name = "TextBox128"
        Me.TextBox128.Size = New System.Drawing.Size(110, 19)
        Me.TextBox128.TabIndex = 282
        Me.TextBox128.Text = "0"
        '
        'Label94
        '
        Me.Label94.AutoSize = False
        Me.Label94.Location = New System.Drawing.Point(4, 336)
        Me.Label94.Name = "Label94"
        Me.Label94.Size = New System.Drawing.Size(210, 16)
        Me.Label94.TabIndex = 283
        Me.Label94.Text = "TextBox129"
        '
        'TextBox129
        '
        Me.TextBox129.Location = New System.Drawing.Point(219, 334)
        Me.TextBox129.Name = "TextBox129"
        Me.TextBox129.Size = New System.Drawing.Size(110, 19)
        Me.TextBox129.TabIndex = 284
        Me.TextBox129.Text = "0"
        '
        'Label95
        '
        Me.Label95.AutoSize = False
        Me.Label95.Location = New System.Drawing.Point(4, 358)
        Me.Label95.Name = "Label95"
        Me.Label95.Size = New System.Drawing.Size(210, 16)
        Me.Label95.TabIndex = 285
        Me.Label95.Text = "TextBox130"
        '
        'TextBox130
        '
        Me.TextBox130.Location = New System.Drawing.Point(219, 356)
        Me.TextBox130.Name = "TextBox130"
        Me.TextBox130.Size = New System.Drawing.Size(110, 19)
        Me.TextBox130.TabIndex = 286
        Me.TextBox130.Text = "0"
        '
        'Label96
        '
        Me.Label96.AutoSize = False
        Me.Label96.Location = New System.Drawing.Point(4, 380)
        Me.Label96.Name = "Label96"
        Me.Label96.Size = New System.Drawing.Size(210, 16)
        Me.Label96.TabIndex = 287
        Me.Label96.Text = "TextBox131"
        '
        'TextBox131
        '
        Me.TextBox131.Location = New System.Drawing.Point(219, 378)
        Me.TextBox131.Name = "TextBox131"
        Me.TextBox131.Size = New System.Drawing.Size(110, 19)
        Me.TextBox131.TabIndex = 288
        Me.TextBox131.Text = "0"
        '
        'Label97
        '
        Me.Label97.AutoSize = False
        Me.Label97.Location = New System.Drawing.Point(4, 402)
        Me.Label97.Name = "Label97"
        Me.Label97.Size = New System.Drawing.Size(210, 16)
        Me.Label97.TabIndex = 289
        Me.Label97.Text = "TextBox132"
        '
        'TextBox132
        '
        Me.TextBox132.Location = New System.Drawing.Point(219, 400)
        Me.TextBox132.Name = "TextBox132"
        Me.TextBox132.Size = New System.Drawing.Size(110, 19)
        Me.TextBox132.TabIndex = 290
        Me.TextBox132.Text = "0"
        '
        'Label98
        '
        Me.Label98.AutoSize = False
        Me.Label98.Location = New System.Drawing.Point(4, 424)
        Me.Label98.Name = "Label98"
        Me.Label98.Size = New System.Drawing.Size(210, 16)
        Me.Label98.TabIndex = 291
        Me.Label98.Text = "TextBox133"
        '
        'TextBox133
        '
        Me.TextBox133.Location = New System.Drawing.Point(219, 422)
        Me.TextBox133.Name = "TextBox133"
        Me.TextBox133.Size = New System.Drawing.Size(110, 19)
        Me.TextBox133.TabIndex = 292
        Me.TextBox133.Text = "0"
        '
        'Label99
        '
        Me.Label99.AutoSize = False
        Me.Label99.Location = New System.Drawing.Point(4, 446)
        Me.Label99.Name = "Label99"
        Me.Label99.Size = New System.Drawing.Size(210, 16)
        Me.Label99.TabIndex = 293
        Me.Label99.Text = "TextBox134"
        '
        'TextBox134
        '
        Me.TextBox134.Location = New System.Drawing.Point(219, 444)
        Me.TextBox134.Name = "TextBox134"
        Me.TextBox134.Size = New System.Drawing.Size(110, 19)
        Me.TextBox134.TabIndex = 294
        Me.TextBox134.Text = "0"
        '
        'Label100
        '
        Me.Label100.AutoSize = False
        Me.Label100.Location = New System.Drawing.Point(4, 468)
        Me.Label100.Name = "Label100"
        Me.Label100.Size = New System.Drawing.Size(210, 16)
        Me.Label100.TabIndex = 295
        Me.Label100.Text = "TextBox135"
        '
        'TextBox135
        '
        Me.TextBox135.Location = New System.Drawing.Point(219, 466)
        Me.TextBox135.Name = "TextBox135"
        Me.TextBox135.Size = New System.Drawing.Size(110, 19)
        Me.TextBox135.TabIndex = 296
        Me.TextBox135.Text = "0"
        '
        'Label101
        '
        Me.Label101.AutoSize = False
        Me.Label101.Location = New System.Drawing.Point(4, 490)
        Me.Label101.Name = "Label101"
        Me.Label101.Size = New System.Drawing.Size(210, 16)
        Me.Label101.TabIndex = 297
        Me.Label101.Text = "TextBox136"
        '
        'TextBox136
        '
        Me.TextBox136.Location = New System.Drawing.Point(219, 488)
        Me.TextBox136.Name = "TextBox136"
        Me.TextBox136.Size = New System.Drawing.Size(110, 19)
        Me.TextBox136.TabIndex = 298
        Me.TextBox136.Text = "0"
        '
        'Label102
        '
        Me.Label102.AutoSize = False
        Me.Label102.Location = New System.Drawing.Point(4, 512)
        Me.Label102.Name = "Label102"
        Me.Label102.Size = New System.Drawing.Size(210, 16)
        Me.Label102.TabIndex = 299
        Me.Label102.Text = "TextBox137"
        '
        'TextBox137
        '
        Me.TextBox137.Location = New System.Drawing.Point(219, 510)
        Me.TextBox137.Name = "TextBox137"
        Me.TextBox137.Size = New System.Drawing.Size(110, 19)
        Me.TextBox137.TabIndex = 300
        Me.TextBox137.Text = "0"
        '
        'Label103
        '
        Me.Label103.AutoSize = False
        Me.Label103.Location = New System.Drawing.Point(4, 534)
        Me.Label103.Name = "Label103"
        Me.Label103.Size = New System.Drawing.Size(210, 16)
        Me.Label103.TabIndex = 301
        Me.Label103.Text = "TextBox138"
        '
        'TextBox138
        '
        Me.TextBox138.Location = New System.Drawing.Point(219, 532)
        Me.TextBox138.Name = "TextBox138"
        Me.TextBox138.Size = New System.Drawing.Size(110, 19)
        Me.TextBox138.TabIndex = 302
        Me.TextBox138.Text = "0"
        '
        'Label104
        '
        Me.Label104.AutoSize = False
        Me.Label104.Location = New System.Drawing.Point(4, 556)
        Me.Label104.Name = "Label104"
        Me.Label104.Size = New System.Drawing.Size(210, 16)
        Me.Label104.TabIndex = 303
        Me.Label104.Text = "TextBox139"
        '
        'TextBox139
        '
        Me.TextBox139.Location = New System.Drawing.Point(219, 554)
        Me.TextBox139.Name = "TextBox139"
        Me.TextBox139.Size = New System.Drawing.Size(110, 19)
        Me.TextBox139.TabIndex = 304
        Me.TextBox139.Text = "0"
        '
        'Label105
        '
        Me.Label105.AutoSize = False
        Me.Label105.Location = New System.Drawing.Point(4, 578)
        Me.Label105.Name = "Label105"
        Me.Label105.Size = New System.Drawing.Size(210, 16)
        Me.Label105.TabIndex = 305
        Me.Label105.Text = "TextBox140"
        '
        'TextBox140
        '
        Me.TextBox140.Location = New System.Drawing.Point(219, 576)
        Me.TextBox140.Name = "TextBox140"
        Me.TextBox140.Size = New System.Drawing.Size(110, 19)
        Me.TextBox140.TabIndex = 306
        Me.TextBox140.Text = "0"
        '
        'Label106
        '
        Me.Label106.AutoSize = False
        Me.Label106.Location = New System.Drawing.Point(4, 600)
        Me.Label106.Name = "Label106"
        Me.Label106.Size = New System.Drawing.Size(210, 16)
        Me.Label106.TabIndex = 307
        Me.Label106.Text = "TextBox141"
        '
        'TextBox141
        '
        Me.TextBox141.Location = New System.Drawing.Point(219, 598)
        Me.TextBox141.Name = "TextBox141"
        Me.TextBox141.Size = New System.Drawing.Size(110, 19)
        Me.TextBox141.TabIndex = 308
        Me.TextBox141.Text = "0"
        '
        'Panel45
        '
        Me.Panel45.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel45.Controls.Add(Me.Label79)
        Me.Panel45.Controls.Add(Me.TextBox89)
        Me.Panel45.Controls.Add(Me.Label80)
        Me.Panel45.Controls.Add(Me.TextBox90)
        Me.Panel45.Controls.Add(Me.Label81)
        Me.Panel45.Controls.Add(Me.TextBox91)
        Me.Panel45.Controls.Add(Me.Label82)
        Me.Panel45.Controls.Add(Me.TextBox92)
        Me.Panel45.Controls.Add(Me.Label83)
        Me.Panel45.Controls.Add(Me.TextBox111)
        Me.Panel45.Controls.Add(Me.Label84)
        Me.Panel45.Controls.Add(Me.TextBox112)
        Me.Panel45.Controls.Add(Me.Label85)
        Me.Panel45.Controls.Add(Me.TextBox120)
        Me.Panel45.Controls.Add(Me.Label86)
        Me.Panel45.Controls.Add(Me.TextBox121)
        Me.Panel45.Controls.Add(Me.Label87)
        Me.Panel45.Controls.Add(Me.TextBox122)
        Me.Panel45.Controls.Add(Me.Label88)
        Me.Panel45.Controls.Add(Me.TextBox123)
        Me.Panel45.Controls.Add(Me.Label89)
        Me.Panel45.Controls.Add(Me.TextBox124)
        Me.Panel45.Controls.Add(Me.Label90)
        Me.Panel45.Controls.Add(Me.TextBox125)
        Me.Panel45.Controls.Add(Me.Label91)
        Me.Panel45.Controls.Add(Me.TextBox126)
        Me.Panel45.Controls.Add(Me.Label92)
        Me.Panel45.Controls.Add(Me.TextBox127)
        Me.Panel45.Controls.Add(Me.Label93)
        Me.Panel45.Controls.Add(Me.TextBox128)
        Me.Panel45.Controls.Add(Me.Label94)
        Me.Panel45.Controls.Add(Me.TextBox129)
        Me.Panel45.Controls.Add(Me.Label95)
        Me.Panel45.Controls.Add(Me.TextBox130)
        Me.Panel45.Controls.Add(Me.Label96)
        Me.Panel45.Controls.Add(Me.TextBox131)
        Me.Panel45.Controls.Add(Me.Label97)
        Me.Panel45.Controls.Add(Me.TextBox132)
        Me.Panel45.Controls.Add(Me.Label98)
        Me.Panel45.Controls.Add(Me.TextBox133)
        Me.Panel45.Controls.Add(Me.Label99)
        Me.Panel45.Controls.Add(Me.TextBox134)
        Me.Panel45.Controls.Add(Me.Label100)
        Me.Panel45.Controls.Add(Me.TextBox135)
        Me.Panel45.Controls.Add(Me.Label101)
        Me.Panel45.Controls.Add(Me.TextBox136)
        Me.Panel45.Controls.Add(Me.Label102)
        Me.Panel45.Controls.Add(Me.TextBox137)
        Me.Panel45.Controls.Add(Me.Label103)
        Me.Panel45.Controls.Add(Me.TextBox138)
        Me.Panel45.Controls.Add(Me.Label104)
        Me.Panel45.Controls.Add(Me.TextBox139)
        Me.Panel45.Controls.Add(Me.Label105)
        Me.Panel45.Controls.Add(Me.TextBox140)
        Me.Panel45.Controls.Add(Me.Label106)
        Me.Panel45.Controls.Add(Me.TextBox141)
        Me.Panel45.Location = New System.Drawing.Point(6, 6)
        Me.Panel45.Name = "Panel45"
        Me.Panel45.Size = New System.Drawing.Size(1280, 660)
        Me.Panel45.TabIndex = 309
        '
        'TabPage9
        '
        Me.TabPage9.Controls.Add(Me.Panel45)
        Me.TabPage9.AutoScroll = True
        Me.TabPage9.Location = New System.Drawing.Point(4, 22)
        Me.TabPage9.Name = "TabPage9"
        Me.TabPage9.Size = New System.Drawing.Size(1292, 674)
        Me.TabPage9.TabIndex = 310
        Me.TabPage9.Text = "歯面解析結果"
        Me.TabPage9.UseVisualStyleBackColor = True
        '
        'TabPage10
        '
        Me.TabPage10.AutoScroll = True
        Me.TabPage10.Location = New System.Drawing.Point(4, 22)
        Me.TabPage10.Name = "TabPage10"
        Me.TabPage10.Size = New System.Drawing.Size(1292, 674)
        Me.TabPage10.TabIndex = 311
        Me.TabPage10.Text = "予備10"
        Me.TabPage10.UseVisualStyleBackColor = True
        '
        'Label107
        '
        Me.Label107.AutoSize = False
        Me.Label107.Location = New System.Drawing.Point(4, 6)
        Me.Label107.Name = "Label107"
        Me.Label107.Size = New System.Drawing.Size(210, 16)
        Me.Label107.TabIndex = 312
        Me.Label107.Text = "TextBox58"
        '
        'TextBox58
        '
        Me.TextBox58.Location = New System.Drawing.Point(219, 4)
        Me.TextBox58.Name = "TextBox58"
        Me.TextBox58.Size = New System.Drawing.Size(110, 19)
        Me.TextBox58.TabIndex = 313
        Me.TextBox58.Text = "0"
        '
        'Label108
        '
        Me.Label108.AutoSize = False
        Me.Label108.Location = New System.Drawing.Point(4, 28)
        Me.Label108.Name = "Label108"
        Me.Label108.Size = New System.Drawing.Size(210, 16)
        Me.Label108.TabIndex = 314
        Me.Label108.Text = "TextBox59"
        '
        'TextBox59
        '
        Me.TextBox59.Location = New System.Drawing.Point(219, 26)
        Me.TextBox59.Name = "TextBox59"
        Me.TextBox59.Size = New System.Drawing.Size(110, 19)
        Me.TextBox59.TabIndex = 315
        Me.TextBox59.Text = "0"
        '
        'Label109
        '
        Me.Label109.AutoSize = False
        Me.Label109.Location = New System.Drawing.Point(4, 50)
        Me.Label109.Name = "Label109"
        Me.Label109.Size = New System.Drawing.Size(210, 16)
        Me.Label109.TabIndex = 316
        Me.Label109.Text = "TextBox60"
        '
        'TextBox60
        '
        Me.TextBox60.Location = New System.Drawing.Point(219, 48)
        Me.TextBox60.Name = "TextBox60"
        Me.TextBox60.Size = New System.Drawing.Size(110, 19)
        Me.TextBox60.TabIndex = 317
        Me.TextBox60.Text = "0"
        '
        'Label110
        '
        Me.Label110.AutoSize = False
        Me.Label110.Location = New System.Drawing.Point(4, 72)
        Me.Label110.Name = "Label110"
        Me.Label110.Size = New System.Drawing.Size(210, 16)
        Me.Label110.TabIndex = 318
        Me.Label110.Text = "TextBox61"
        '
        'TextBox61
        '
        Me.TextBox61.Location = New System.Drawing.Point(219, 70)
        Me.TextBox61.Name = "TextBox61"
        Me.TextBox61.Size = New System.Drawing.Size(110, 19)
        Me.TextBox61.TabIndex = 319
        Me.TextBox61.Text = "0"
        '
        'Label111
        '
        Me.Label111.AutoSize = False
        Me.Label111.Location = New System.Drawing.Point(4, 94)
        Me.Label111.Name = "Label111"
        Me.Label111.Size = New System.Drawing.Size(210, 16)
        Me.Label111.TabIndex = 320
        Me.Label111.Text = "TextBox62"
        '
        'TextBox62
        '
        Me.TextBox62.Location = New System.Drawing.Point(219, 92)
        Me.TextBox62.Name = "TextBox62"
        Me.TextBox62.Size = New System.Drawing.Size(110, 19)
        Me.TextBox62.TabIndex = 321
        Me.TextBox62.Text = "0"
        '
        'Label112
        '
        Me.Label112.AutoSize = False
        Me.Label112.Location = New System.Drawing.Point(4, 116)
        Me.Label112.Name = "Label112"
        Me.Label112.Size = New System.Drawing.Size(210, 16)
        Me.Label112.TabIndex = 322
        Me.Label112.Text = "TextBox63"
        '
        'TextBox63
        '
        Me.TextBox63.Location = New System.Drawing.Point(219, 114)
        Me.TextBox63.Name = "TextBox63"
        Me.TextBox63.Size = New System.Drawing.Size(110, 19)
        Me.TextBox63.TabIndex = 323
        Me.TextBox63.Text = "0"
        '
        'Label113
        '
        Me.Label113.AutoSize = False
        Me.Label113.Location = New System.Drawing.Point(4, 138)
        Me.Label113.Name = "Label113"
        Me.Label113.Size = New System.Drawing.Size(210, 16)
        Me.Label113.TabIndex = 324
        Me.Label113.Text = "TextBox64"
        '
        'TextBox64
        '
        Me.TextBox64.Location = New System.Drawing.Point(219, 136)
        Me.TextBox64.Name = "TextBox64"
        Me.TextBox64.Size = New System.Drawing.Size(110, 19)
        Me.TextBox64.TabIndex = 325
        Me.TextBox64.Text = "0"
        '
        'Label114
        '
        Me.Label114.AutoSize = False
        Me.Label114.Location = New System.Drawing.Point(4, 160)
        Me.Label114.Name = "Label114"
        Me.Label114.Size = New System.Drawing.Size(210, 16)
        Me.Label114.TabIndex = 326
        Me.Label114.Text = "TextBox65"
        '
        'TextBox65
        '
        Me.TextBox65.Location = New System.Drawing.Point(219, 158)
        Me.TextBox65.Name = "TextBox65"
        Me.TextBox65.Size = New System.Drawing.Size(110, 19)
        Me.TextBox65.TabIndex = 327
        Me.TextBox65.Text = "0"
        '
        'Label115
        '
        Me.Label115.AutoSize = False
        Me.Label115.Location = New System.Drawing.Point(4, 182)
        Me.Label115.Name = "Label115"
        Me.Label115.Size = New System.Drawing.Size(210, 16)
        Me.Label115.TabIndex = 328
        Me.Label115.Text = "TextBox66"
        '
        'TextBox66
        '
        Me.TextBox66.Location = New System.Drawing.Point(219, 180)
        Me.TextBox66.Name = "TextBox66"
        Me.TextBox66.Size = New System.Drawing.Size(110, 19)
        Me.TextBox66.TabIndex = 329
        Me.TextBox66.Text = "0"
        '
        'Label116
        '
        Me.Label116.AutoSize = False
        Me.Label116.Location = New System.Drawing.Point(4, 204)
        Me.Label116.Name = "Label116"
        Me.Label116.Size = New System.Drawing.Size(210, 16)
        Me.Label116.TabIndex = 330
        Me.Label116.Text = "TextBox67"
        '
        'TextBox67
        '
        Me.TextBox67.Location = New System.Drawing.Point(219, 202)
        Me.TextBox67.Name = "TextBox67"
        Me.TextBox67.Size = New System.Drawing.Size(110, 19)
        Me.TextBox67.TabIndex = 331
        Me.TextBox67.Text = "0"
        '
        'Label117
        '
        Me.Label117.AutoSize = False
        Me.Label117.Location = New System.Drawing.Point(4, 226)
        Me.Label117.Name = "Label117"
        Me.Label117.Size = New System.Drawing.Size(210, 16)
        Me.Label117.TabIndex = 332
        Me.Label117.Text = "TextBox68"
        '
        'TextBox68
        '
        Me.TextBox68.Location = New System.Drawing.Point(219, 224)
        Me.TextBox68.Name = "TextBox68"
        Me.TextBox68.Size = New System.Drawing.Size(110, 19)
        Me.TextBox68.TabIndex = 333
        Me.TextBox68.Text = "0"
        '
        'Label118
        '
        Me.Label118.AutoSize = False
        Me.Label118.Location = New System.Drawing.Point(4, 248)
        Me.Label118.Name = "Label118"
        Me.Label118.Size = New System.Drawing.Size(210, 16)
        Me.Label118.TabIndex = 334
        Me.Label118.Text = "TextBox69"
        '
        'TextBox69
        '
        Me.TextBox69.Location = New System.Drawing.Point(219, 246)
        Me.TextBox69.Name = "TextBox69"
        Me.TextBox69.Size = New System.Drawing.Size(110, 19)
        Me.TextBox69.TabIndex = 335
        Me.TextBox69.Text = "0"
        '
        'Label119
        '
        Me.Label119.AutoSize = False
        Me.Label119.Location = New System.Drawing.Point(4, 270)
        Me.Label119.Name = "Label119"
        Me.Label119.Size = New System.Drawing.Size(210, 16)
        Me.Label119.TabIndex = 336
        Me.Label119.Text = "TextBox73"
        '
        'TextBox73
        '
        Me.TextBox73.Location = New System.Drawing.Point(219, 268)
        Me.TextBox73.Name = "TextBox73"
        Me.TextBox73.Size = New System.Drawing.Size(110, 19)
        Me.TextBox73.TabIndex = 337
        Me.TextBox73.Text = "0"
        '
        'Label120
        '
        Me.Label120.AutoSize = False
        Me.Label120.Location = New System.Drawing.Point(4, 292)
        Me.Label120.Name = "Label120"
        Me.Label120.Size = New System.Drawing.Size(210, 16)
        Me.Label120.TabIndex = 338
        Me.Label120.Text = "TextBox74"
        '
        'TextBox74
        '
        Me.TextBox74.Location = New System.Drawing.Point(219, 290)
        Me.TextBox74.Name = "TextBox74"
        Me.TextBox74.Size = New System.Drawing.Size(110, 19)
        Me.TextBox74.TabIndex = 339
        Me.TextBox74.Text = "0"
        '
        'Panel43
        '
        Me.Panel43.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel43.Controls.Add(Me.Label107)
        Me.Panel43.Controls.Add(Me.TextBox58)
        Me.Panel43.Controls.Add(Me.Label108)
        Me.Panel43.Controls.Add(Me.TextBox59)
        Me.Panel43.Controls.Add(Me.Label109)
        Me.Panel43.Controls.Add(Me.TextBox60)
        Me.Panel43.Controls.Add(Me.Label110)
        Me.Panel43.Controls.Add(Me.TextBox61)
        Me.Panel43.Controls.Add(Me.Label111)
        Me.Panel43.Controls.Add(Me.TextBox62)
        Me.Panel43.Controls.Add(Me.Label112)
        Me.Panel43.Controls.Add(Me.TextBox63)
        Me.Panel43.Controls.Add(Me.Label113)
        Me.Panel43.Controls.Add(Me.TextBox64)
        Me.Panel43.Controls.Add(Me.Label114)
        Me.Panel43.Controls.Add(Me.TextBox65)
        Me.Panel43.Controls.Add(Me.Label115)
        Me.Panel43.Controls.Add(Me.TextBox66)
        Me.Panel43.Controls.Add(Me.Label116)
        Me.Panel43.Controls.Add(Me.TextBox67)
        Me.Panel43.Controls.Add(Me.Label117)
        Me.Panel43.Controls.Add(Me.TextBox68)
        Me.Panel43.Controls.Add(Me.Label118)
        Me.Panel43.Controls.Add(Me.TextBox69)
        Me.Panel43.Controls.Add(Me.Label119)
        Me.Panel43.Controls.Add(Me.TextBox73)
        Me.Panel43.Controls.Add(Me.Label120)
        Me.Panel43.Controls.Add(Me.TextBox74)
        Me.Panel43.Location = New System.Drawing.Point(6, 6)
        Me.Panel43.Name = "Panel43"
        Me.Panel43.Size = New System.Drawing.Size(1280, 660)
        Me.Panel43.TabIndex = 340
        '
        'TabPage11
        '
        Me.TabPage11.Controls.Add(Me.Panel43)
        Me.TabPage11.AutoScroll = True
        Me.TabPage11.Location = New System.Drawing.Point(4, 22)
        Me.TabPage11.Name = "TabPage11"
        Me.TabPage11.Size = New System.Drawing.Size(1292, 674)
        Me.TabPage11.TabIndex = 341
        Me.TabPage11.Text = "前回結果"
        Me.TabPage11.UseVisualStyleBackColor = True
        '
        'Label121
        '
        Me.Label121.AutoSize = False
        Me.Label121.Location = New System.Drawing.Point(4, 6)
        Me.Label121.Name = "Label121"
        Me.Label121.Size = New System.Drawing.Size(210, 16)
        Me.Label121.TabIndex = 342
        Me.Label121.Text = "TextBox148"
        '
        'TextBox148
        '
        Me.TextBox148.Location = New System.Drawing.Point(219, 4)
        Me.TextBox148.Name = "TextBox148"
        Me.TextBox148.Size = New System.Drawing.Size(110, 19)
        Me.TextBox148.TabIndex = 343
        Me.TextBox148.Text = "0"
        '
        'Label122
        '
        Me.Label122.AutoSize = False
        Me.Label122.Location = New System.Drawing.Point(4, 28)
        Me.Label122.Name = "Label122"
        Me.Label122.Size = New System.Drawing.Size(210, 16)
        Me.Label122.TabIndex = 344
        Me.Label122.Text = "TextBox149"
        '
        'TextBox149
        '
        Me.TextBox149.Location = New System.Drawing.Point(219, 26)
        Me.TextBox149.Name = "TextBox149"
        Me.TextBox149.Size = New System.Drawing.Size(110, 19)
        Me.TextBox149.TabIndex = 345
        Me.TextBox149.Text = "0"
        '
        'Label123
        '
        Me.Label123.AutoSize = False
        Me.Label123.Location = New System.Drawing.Point(4, 50)
        Me.Label123.Name = "Label123"
        Me.Label123.Size = New System.Drawing.Size(210, 16)
        Me.Label123.TabIndex = 346
        Me.Label123.Text = "TextBox150"
        '
        'TextBox150
        '
        Me.TextBox150.Location = New System.Drawing.Point(219, 48)
        Me.TextBox150.Name = "TextBox150"
        Me.TextBox150.Size = New System.Drawing.Size(110, 19)
        Me.TextBox150.TabIndex = 347
        Me.TextBox150.Text = "0"
        '
        'Label124
        '
        Me.Label124.AutoSize = False
        Me.Label124.Location = New System.Drawing.Point(4, 72)
        Me.Label124.Name = "Label124"
        Me.Label124.Size = New System.Drawing.Size(210, 16)
        Me.Label124.TabIndex = 348
        Me.Label124.Text = "TextBox151"
        '
        'TextBox151
        '
        Me.TextBox151.Location = New System.Drawing.Point(219, 70)
        Me.TextBox151.Name = "TextBox151"
        Me.TextBox151.Size = New System.Drawing.Size(110, 19)
        Me.TextBox151.TabIndex = 349
        Me.TextBox151.Text = "0"
        '
        'Label125
        '
        Me.Label125.AutoSize = False
        Me.Label125.Location = New System.Drawing.Point(4, 94)
        Me.Label125.Name = "Label125"
        Me.Label125.Size = New System.Drawing.Size(210, 16)
        Me.Label125.TabIndex = 350
        Me.Label125.Text = "TextBox152"
        '
        'TextBox152
        '
        Me.TextBox152.Location = New System.Drawing.Point(219, 92)
        Me.TextBox152.Name = "TextBox152"
        Me.TextBox152.Size = New System.Drawing.Size(110, 19)
        Me.TextBox152.TabIndex = 351
        Me.TextBox152.Text = "0"
        '
        'Label126
        '
        Me.Label126.AutoSize = False
        Me.Label126.Location = New System.Drawing.Point(4, 116)
        Me.Label126.Name = "Label126"
        Me.Label126.Size = New System.Drawing.Size(210, 16)
        Me.Label126.TabIndex = 352
        Me.Label126.Text = "TextBox153"
        '
        'TextBox153
        '
        Me.TextBox153.Location = New System.Drawing.Point(219, 114)
        Me.TextBox153.Name = "TextBox153"
        Me.TextBox153.Size = New System.Drawing.Size(110, 19)
        Me.TextBox153.TabIndex = 353
        Me.TextBox153.Text = "0"
        '
        'Label127
        '
        Me.Label127.AutoSize = False
        Me.Label127.Location = New System.Drawing.Point(4, 138)
        Me.Label127.Name = "Label127"
        Me.Label127.Size = New System.Drawing.Size(210, 16)
        Me.Label127.TabIndex = 354
        Me.Label127.Text = "TextBox154"
        '
        'TextBox154
        '
        Me.TextBox154.Location = New System.Drawing.Point(219, 136)
        Me.TextBox154.Name = "TextBox154"
        Me.TextBox154.Size = New System.Drawing.Size(110, 19)
        Me.TextBox154.TabIndex = 355
        Me.TextBox154.Text = "0"
        '
        'Label128
        '
        Me.Label128.AutoSize = False
        Me.Label128.Location = New System.Drawing.Point(4, 160)
        Me.Label128.Name = "Label128"
        Me.Label128.Size = New System.Drawing.Size(210, 16)
        Me.Label128.TabIndex = 356
        Me.Label128.Text = "TextBox155"
        '
        'TextBox155
        '
        Me.TextBox155.Location = New System.Drawing.Point(219, 158)
        Me.TextBox155.Name = "TextBox155"
        Me.TextBox155.Size = New System.Drawing.Size(110, 19)
        Me.TextBox155.TabIndex = 357
        Me.TextBox155.Text = "0"
        '
        'Label129
        '
        Me.Label129.AutoSize = False
        Me.Label129.Location = New System.Drawing.Point(4, 182)
        Me.Label129.Name = "Label129"
        Me.Label129.Size = New System.Drawing.Size(210, 16)
        Me.Label129.TabIndex = 358
        Me.Label129.Text = "TextBox156"
        '
        'TextBox156
        '
        Me.TextBox156.Location = New System.Drawing.Point(219, 180)
        Me.TextBox156.Name = "TextBox156"
        Me.TextBox156.Size = New System.Drawing.Size(110, 19)
        Me.TextBox156.TabIndex = 359
        Me.TextBox156.Text = "0"
        '
        'Label130
        '
        Me.Label130.AutoSize = False
        Me.Label130.Location = New System.Drawing.Point(4, 204)
        Me.Label130.Name = "Label130"
        Me.Label130.Size = New System.Drawing.Size(210, 16)
        Me.Label130.TabIndex = 360
        Me.Label130.Text = "TextBox157"
        '
        'TextBox157
        '
        Me.TextBox157.Location = New System.Drawing.Point(219, 202)
        Me.TextBox157.Name = "TextBox157"
        Me.TextBox157.Size = New System.Drawing.Size(110, 19)
        Me.TextBox157.TabIndex = 361
        Me.TextBox157.Text = "0"
        '
        'Label131
        '
        Me.Label131.AutoSize = False
        Me.Label131.Location = New System.Drawing.Point(4, 226)
        Me.Label131.Name = "Label131"
        Me.Label131.Size = New System.Drawing.Size(210, 16)
        Me.Label131.TabIndex = 362
        Me.Label131.Text = "TextBox158"
        '
        'TextBox158
        '
        Me.TextBox158.Location = New System.Drawing.Point(219, 224)
        Me.TextBox158.Name = "TextBox158"
        Me.TextBox158.Size = New System.Drawing.Size(110, 19)
        Me.TextBox158.TabIndex = 363
        Me.TextBox158.Text = "0"
        '
        'Label132
        '
        Me.Label132.AutoSize = False
        Me.Label132.Location = New System.Drawing.Point(4, 248)
        Me.Label132.Name = "Label132"
        Me.Label132.Size = New System.Drawing.Size(210, 16)
        Me.Label132.TabIndex = 364
        Me.Label132.Text = "TextBox159"
        '
        'TextBox159
        '
        Me.TextBox159.Location = New System.Drawing.Point(219, 246)
        Me.TextBox159.Name = "TextBox159"
        Me.TextBox159.Size = New System.Drawing.Size(110, 19)
        Me.TextBox159.TabIndex = 365
        Me.TextBox159.Text = "0"
        '
        'Panel59
        '
        Me.Panel59.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel59.Controls.Add(Me.Label121)
        Me.Panel59.Controls.Add(Me.TextBox148)
        Me.Panel59.Controls.Add(Me.Label122)
        Me.Panel59.Controls.Add(Me.TextBox149)
        Me.Panel59.Controls.Add(Me.Label123)
        Me.Panel59.Controls.Add(Me.TextBox150)
        Me.Panel59.Controls.Add(Me.Label124)
        Me.Panel59.Controls.Add(Me.TextBox151)
        Me.Panel59.Controls.Add(Me.Label125)
        Me.Panel59.Controls.Add(Me.TextBox152)
        Me.Panel59.Controls.Add(Me.Label126)
        Me.Panel59.Controls.Add(Me.TextBox153)
        Me.Panel59.Controls.Add(Me.Label127)
        Me.Panel59.Controls.Add(Me.TextBox154)
        Me.Panel59.Controls.Add(Me.Label128)
        Me.Panel59.Controls.Add(Me.TextBox155)
        Me.Panel59.Controls.Add(Me.Label129)
        Me.Panel59.Controls.Add(Me.TextBox156)
        Me.Panel59.Controls.Add(Me.Label130)
        Me.Panel59.Controls.Add(Me.TextBox157)
        Me.Panel59.Controls.Add(Me.Label131)
        Me.Panel59.Controls.Add(Me.TextBox158)
        Me.Panel59.Controls.Add(Me.Label132)
        Me.Panel59.Controls.Add(Me.TextBox159)
        Me.Panel59.Location = New System.Drawing.Point(6, 6)
        Me.Panel59.Name = "Panel59"
        Me.Panel59.Size = New System.Drawing.Size(1280, 660)
        Me.Panel59.TabIndex = 366
        '
        'TabPage12
        '
        Me.TabPage12.Controls.Add(Me.Panel59)
        Me.TabPage12.AutoScroll = True
        Me.TabPage12.Location = New System.Drawing.Point(4, 22)
        Me.TabPage12.Name = "TabPage12"
        Me.TabPage12.Size = New System.Drawing.Size(1292, 674)
        Me.TabPage12.TabIndex = 367
        Me.TabPage12.Text = "歯面解析結果２"
        Me.TabPage12.UseVisualStyleBackColor = True
        '
        'TabPage13
        '
        Me.TabPage13.AutoScroll = True
        Me.TabPage13.Location = New System.Drawing.Point(4, 22)
        Me.TabPage13.Name = "TabPage13"
        Me.TabPage13.Size = New System.Drawing.Size(1292, 674)
        Me.TabPage13.TabIndex = 368
        Me.TabPage13.Text = "予備13"
        Me.TabPage13.UseVisualStyleBackColor = True
        '
        'TabPage14
        '
        Me.TabPage14.AutoScroll = True
        Me.TabPage14.Location = New System.Drawing.Point(4, 22)
        Me.TabPage14.Name = "TabPage14"
        Me.TabPage14.Size = New System.Drawing.Size(1292, 674)
        Me.TabPage14.TabIndex = 369
        Me.TabPage14.Text = "予備14"
        Me.TabPage14.UseVisualStyleBackColor = True
        '
        'RadioButton51
        '
        Me.RadioButton51.Checked = True
        Me.RadioButton51.AutoSize = True
        Me.RadioButton51.Location = New System.Drawing.Point(4, 4)
        Me.RadioButton51.Name = "RadioButton51"
        Me.RadioButton51.Size = New System.Drawing.Size(310, 16)
        Me.RadioButton51.TabIndex = 370
        Me.RadioButton51.Text = "精度１"
        Me.RadioButton51.UseVisualStyleBackColor = True
        '
        'RadioButton52
        '
        Me.RadioButton52.AutoSize = True
        Me.RadioButton52.Location = New System.Drawing.Point(4, 26)
        Me.RadioButton52.Name = "RadioButton52"
        Me.RadioButton52.Size = New System.Drawing.Size(310, 16)
        Me.RadioButton52.TabIndex = 371
        Me.RadioButton52.Text = "精度２"
        Me.RadioButton52.UseVisualStyleBackColor = True
        '
        'RadioButton53
        '
        Me.RadioButton53.AutoSize = True
        Me.RadioButton53.Location = New System.Drawing.Point(4, 48)
        Me.RadioButton53.Name = "RadioButton53"
        Me.RadioButton53.Size = New System.Drawing.Size(310, 16)
        Me.RadioButton53.TabIndex = 372
        Me.RadioButton53.Text = "精度３"
        Me.RadioButton53.UseVisualStyleBackColor = True
        '
        'Panel27
        '
        Me.Panel27.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel27.Controls.Add(Me.RadioButton51)
        Me.Panel27.Controls.Add(Me.RadioButton52)
        Me.Panel27.Controls.Add(Me.RadioButton53)
        Me.Panel27.Location = New System.Drawing.Point(4, 4)
        Me.Panel27.Name = "Panel27"
        Me.Panel27.Size = New System.Drawing.Size(320, 74)
        Me.Panel27.TabIndex = 373
        '
        'Label133
        '
        Me.Label133.AutoSize = False
        Me.Label133.Location = New System.Drawing.Point(4, 86)
        Me.Label133.Name = "Label133"
        Me.Label133.Size = New System.Drawing.Size(210, 16)
        Me.Label133.TabIndex = 374
        Me.Label133.Text = "収束距離許容値 (1)"
        '
        'TextBox171
        '
        Me.TextBox171.Location = New System.Drawing.Point(219, 84)
        Me.TextBox171.Name = "TextBox171"
        Me.TextBox171.Size = New System.Drawing.Size(110, 19)
        Me.TextBox171.TabIndex = 375
        Me.TextBox171.Text = "0.5"
        '
        'Label134
        '
        Me.Label134.AutoSize = False
        Me.Label134.Location = New System.Drawing.Point(4, 108)
        Me.Label134.Name = "Label134"
        Me.Label134.Size = New System.Drawing.Size(210, 16)
        Me.Label134.TabIndex = 376
        Me.Label134.Text = "収束余弦許容値 (1)"
        '
        'TextBox172
        '
        Me.TextBox172.Location = New System.Drawing.Point(219, 106)
        Me.TextBox172.Name = "TextBox172"
        Me.TextBox172.Size = New System.Drawing.Size(110, 19)
        Me.TextBox172.TabIndex = 377
        Me.TextBox172.Text = "0.9999"
        '
        'Label135
        '
        Me.Label135.AutoSize = False
        Me.Label135.Location = New System.Drawing.Point(4, 130)
        Me.Label135.Name = "Label135"
        Me.Label135.Size = New System.Drawing.Size(210, 16)
        Me.Label135.TabIndex = 378
        Me.Label135.Text = "反復回数 (1)"
        '
        'TextBox174
        '
        Me.TextBox174.Location = New System.Drawing.Point(219, 128)
        Me.TextBox174.Name = "TextBox174"
        Me.TextBox174.Size = New System.Drawing.Size(110, 19)
        Me.TextBox174.TabIndex = 379
        Me.TextBox174.Text = "5"
        '
        'Label136
        '
        Me.Label136.AutoSize = False
        Me.Label136.Location = New System.Drawing.Point(4, 152)
        Me.Label136.Name = "Label136"
        Me.Label136.Size = New System.Drawing.Size(210, 16)
        Me.Label136.TabIndex = 380
        Me.Label136.Text = "収束距離許容値 (2)"
        '
        'TextBox173
        '
        Me.TextBox173.Location = New System.Drawing.Point(219, 150)
        Me.TextBox173.Name = "TextBox173"
        Me.TextBox173.Size = New System.Drawing.Size(110, 19)
        Me.TextBox173.TabIndex = 381
        Me.TextBox173.Text = "0.5"
        '
        'Label137
        '
        Me.Label137.AutoSize = False
        Me.Label137.Location = New System.Drawing.Point(4, 174)
        Me.Label137.Name = "Label137"
        Me.Label137.Size = New System.Drawing.Size(210, 16)
        Me.Label137.TabIndex = 382
        Me.Label137.Text = "収束余弦許容値 (2)"
        '
        'TextBox170
        '
        Me.TextBox170.Location = New System.Drawing.Point(219, 172)
        Me.TextBox170.Name = "TextBox170"
        Me.TextBox170.Size = New System.Drawing.Size(110, 19)
        Me.TextBox170.TabIndex = 383
        Me.TextBox170.Text = "0.9999"
        '
        'Label138
        '
        Me.Label138.AutoSize = False
        Me.Label138.Location = New System.Drawing.Point(4, 196)
        Me.Label138.Name = "Label138"
        Me.Label138.Size = New System.Drawing.Size(210, 16)
        Me.Label138.TabIndex = 384
        Me.Label138.Text = "反復回数 (2)"
        '
        'TextBox175
        '
        Me.TextBox175.Location = New System.Drawing.Point(219, 194)
        Me.TextBox175.Name = "TextBox175"
        Me.TextBox175.Size = New System.Drawing.Size(110, 19)
        Me.TextBox175.TabIndex = 385
        Me.TextBox175.Text = "5"
        '
        'Label139
        '
        Me.Label139.AutoSize = False
        Me.Label139.Location = New System.Drawing.Point(4, 218)
        Me.Label139.Name = "Label139"
        Me.Label139.Size = New System.Drawing.Size(210, 16)
        Me.Label139.TabIndex = 386
        Me.Label139.Text = "収束距離許容値 (3)"
        '
        'TextBox177
        '
        Me.TextBox177.Location = New System.Drawing.Point(219, 216)
        Me.TextBox177.Name = "TextBox177"
        Me.TextBox177.Size = New System.Drawing.Size(110, 19)
        Me.TextBox177.TabIndex = 387
        Me.TextBox177.Text = "0.5"
        '
        'Label140
        '
        Me.Label140.AutoSize = False
        Me.Label140.Location = New System.Drawing.Point(4, 240)
        Me.Label140.Name = "Label140"
        Me.Label140.Size = New System.Drawing.Size(210, 16)
        Me.Label140.TabIndex = 388
        Me.Label140.Text = "収束余弦許容値 (3)"
        '
        'TextBox176
        '
        Me.TextBox176.Location = New System.Drawing.Point(219, 238)
        Me.TextBox176.Name = "TextBox176"
        Me.TextBox176.Size = New System.Drawing.Size(110, 19)
        Me.TextBox176.TabIndex = 389
        Me.TextBox176.Text = "0.9999"
        '
        'Label141
        '
        Me.Label141.AutoSize = False
        Me.Label141.Location = New System.Drawing.Point(4, 262)
        Me.Label141.Name = "Label141"
        Me.Label141.Size = New System.Drawing.Size(210, 16)
        Me.Label141.TabIndex = 390
        Me.Label141.Text = "反復回数 (3)"
        '
        'TextBox178
        '
        Me.TextBox178.Location = New System.Drawing.Point(219, 260)
        Me.TextBox178.Name = "TextBox178"
        Me.TextBox178.Size = New System.Drawing.Size(110, 19)
        Me.TextBox178.TabIndex = 391
        Me.TextBox178.Text = "5"
        '
        'Panel62
        '
        Me.Panel62.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel62.Controls.Add(Me.Panel27)
        Me.Panel62.Controls.Add(Me.Label133)
        Me.Panel62.Controls.Add(Me.TextBox171)
        Me.Panel62.Controls.Add(Me.Label134)
        Me.Panel62.Controls.Add(Me.TextBox172)
        Me.Panel62.Controls.Add(Me.Label135)
        Me.Panel62.Controls.Add(Me.TextBox174)
        Me.Panel62.Controls.Add(Me.Label136)
        Me.Panel62.Controls.Add(Me.TextBox173)
        Me.Panel62.Controls.Add(Me.Label137)
        Me.Panel62.Controls.Add(Me.TextBox170)
        Me.Panel62.Controls.Add(Me.Label138)
        Me.Panel62.Controls.Add(Me.TextBox175)
        Me.Panel62.Controls.Add(Me.Label139)
        Me.Panel62.Controls.Add(Me.TextBox177)
        Me.Panel62.Controls.Add(Me.Label140)
        Me.Panel62.Controls.Add(Me.TextBox176)
        Me.Panel62.Controls.Add(Me.Label141)
        Me.Panel62.Controls.Add(Me.TextBox178)
        Me.Panel62.Location = New System.Drawing.Point(6, 6)
        Me.Panel62.Name = "Panel62"
        Me.Panel62.Size = New System.Drawing.Size(1280, 660)
        Me.Panel62.TabIndex = 392
        '
        'TabPage15
        '
        Me.TabPage15.Controls.Add(Me.Panel62)
        Me.TabPage15.AutoScroll = True
        Me.TabPage15.Location = New System.Drawing.Point(4, 22)
        Me.TabPage15.Name = "TabPage15"
        Me.TabPage15.Size = New System.Drawing.Size(1292, 674)
        Me.TabPage15.TabIndex = 393
        Me.TabPage15.Text = "収束条件"
        Me.TabPage15.UseVisualStyleBackColor = True
        '
        'RadioButton28
        '
        Me.RadioButton28.Checked = True
        Me.RadioButton28.AutoSize = True
        Me.RadioButton28.Location = New System.Drawing.Point(4, 4)
        Me.RadioButton28.Name = "RadioButton28"
        Me.RadioButton28.Size = New System.Drawing.Size(310, 16)
        Me.RadioButton28.TabIndex = 394
        Me.RadioButton28.Text = "系列１"
        Me.RadioButton28.UseVisualStyleBackColor = True
        '
        'RadioButton39
        '
        Me.RadioButton39.AutoSize = True
        Me.RadioButton39.Location = New System.Drawing.Point(4, 26)
        Me.RadioButton39.Name = "RadioButton39"
        Me.RadioButton39.Size = New System.Drawing.Size(310, 16)
        Me.RadioButton39.TabIndex = 395
        Me.RadioButton39.Text = "系列２"
        Me.RadioButton39.UseVisualStyleBackColor = True
        '
        'RadioButton40
        '
        Me.RadioButton40.AutoSize = True
        Me.RadioButton40.Location = New System.Drawing.Point(4, 48)
        Me.RadioButton40.Name = "RadioButton40"
        Me.RadioButton40.Size = New System.Drawing.Size(310, 16)
        Me.RadioButton40.TabIndex = 396
        Me.RadioButton40.Text = "系列３"
        Me.RadioButton40.UseVisualStyleBackColor = True
        '
        'RadioButton42
        '
        Me.RadioButton42.AutoSize = True
        Me.RadioButton42.Location = New System.Drawing.Point(4, 70)
        Me.RadioButton42.Name = "RadioButton42"
        Me.RadioButton42.Size = New System.Drawing.Size(310, 16)
        Me.RadioButton42.TabIndex = 397
        Me.RadioButton42.Text = "系列４"
        Me.RadioButton42.UseVisualStyleBackColor = True
        '
        'RadioButton41
        '
        Me.RadioButton41.AutoSize = True
        Me.RadioButton41.Location = New System.Drawing.Point(4, 92)
        Me.RadioButton41.Name = "RadioButton41"
        Me.RadioButton41.Size = New System.Drawing.Size(310, 16)
        Me.RadioButton41.TabIndex = 398
        Me.RadioButton41.Text = "系列５"
        Me.RadioButton41.UseVisualStyleBackColor = True
        '
        'Panel28
        '
        Me.Panel28.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel28.Controls.Add(Me.RadioButton28)
        Me.Panel28.Controls.Add(Me.RadioButton39)
        Me.Panel28.Controls.Add(Me.RadioButton40)
        Me.Panel28.Controls.Add(Me.RadioButton42)
        Me.Panel28.Controls.Add(Me.RadioButton41)
        Me.Panel28.Location = New System.Drawing.Point(6, 6)
        Me.Panel28.Name = "Panel28"
        Me.Panel28.Size = New System.Drawing.Size(320, 118)
        Me.Panel28.TabIndex = 399
        '
        'CheckBox9
        '
        Me.CheckBox9.AutoSize = True
        Me.CheckBox9.Location = New System.Drawing.Point(6, 130)
        Me.CheckBox9.Name = "CheckBox9"
        Me.CheckBox9.Size = New System.Drawing.Size(310, 16)
        Me.CheckBox9.TabIndex = 400
        Me.CheckBox9.Text = "チェック9"
        Me.CheckBox9.UseVisualStyleBackColor = True
        '
        'CheckBox10
        '
        Me.CheckBox10.AutoSize = True
        Me.CheckBox10.Location = New System.Drawing.Point(6, 152)
        Me.CheckBox10.Name = "CheckBox10"
        Me.CheckBox10.Size = New System.Drawing.Size(310, 16)
        Me.CheckBox10.TabIndex = 401
        Me.CheckBox10.Text = "チェック10"
        Me.CheckBox10.UseVisualStyleBackColor = True
        '
        'CheckBox11
        '
        Me.CheckBox11.AutoSize = True
        Me.CheckBox11.Location = New System.Drawing.Point(6, 174)
        Me.CheckBox11.Name = "CheckBox11"
        Me.CheckBox11.Size = New System.Drawing.Size(310, 16)
        Me.CheckBox11.TabIndex = 402
        Me.CheckBox11.Text = "チェック11"
        Me.CheckBox11.UseVisualStyleBackColor = True
        '
        'CheckBox12
        '
        Me.CheckBox12.AutoSize = True
        Me.CheckBox12.Location = New System.Drawing.Point(6, 196)
        Me.CheckBox12.Name = "CheckBox12"
        Me.CheckBox12.Size = New System.Drawing.Size(310, 16)
        Me.CheckBox12.TabIndex = 403
        Me.CheckBox12.Text = "チェック12"
        Me.CheckBox12.UseVisualStyleBackColor = True
        '
        'RadioButton57
        '
        Me.RadioButton57.Checked = True
        Me.RadioButton57.AutoSize = True
        Me.RadioButton57.Location = New System.Drawing.Point(4, 4)
        Me.RadioButton57.Name = "RadioButton57"
        Me.RadioButton57.Size = New System.Drawing.Size(310, 16)
        Me.RadioButton57.TabIndex = 404
        Me.RadioButton57.Text = "選択１"
        Me.RadioButton57.UseVisualStyleBackColor = True
        '
        'RadioButton58
        '
        Me.RadioButton58.AutoSize = True
        Me.RadioButton58.Location = New System.Drawing.Point(4, 26)
        Me.RadioButton58.Name = "RadioButton58"
        Me.RadioButton58.Size = New System.Drawing.Size(310, 16)
        Me.RadioButton58.TabIndex = 405
        Me.RadioButton58.Text = "選択２"
        Me.RadioButton58.UseVisualStyleBackColor = True
        '
        'Panel30
        '
        Me.Panel30.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel30.Controls.Add(Me.RadioButton57)
        Me.Panel30.Controls.Add(Me.RadioButton58)
        Me.Panel30.Location = New System.Drawing.Point(6, 218)
        Me.Panel30.Name = "Panel30"
        Me.Panel30.Size = New System.Drawing.Size(320, 52)
        Me.Panel30.TabIndex = 406
        '
        'RadioButton59
        '
        Me.RadioButton59.Checked = True
        Me.RadioButton59.AutoSize = True
        Me.RadioButton59.Location = New System.Drawing.Point(4, 4)
        Me.RadioButton59.Name = "RadioButton59"
        Me.RadioButton59.Size = New System.Drawing.Size(310, 16)
        Me.RadioButton59.TabIndex = 407
        Me.RadioButton59.Text = "設計の正面圧力角"
        Me.RadioButton59.UseVisualStyleBackColor = True
        '
        'RadioButton60
        '
        Me.RadioButton60.AutoSize = True
        Me.RadioButton60.Location = New System.Drawing.Point(4, 26)
        Me.RadioButton60.Name = "RadioButton60"
        Me.RadioButton60.Size = New System.Drawing.Size(310, 16)
        Me.RadioButton60.TabIndex = 408
        Me.RadioButton60.Text = "正面圧力角０"
        Me.RadioButton60.UseVisualStyleBackColor = True
        '
        'Panel31
        '
        Me.Panel31.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel31.Controls.Add(Me.RadioButton59)
        Me.Panel31.Controls.Add(Me.RadioButton60)
        Me.Panel31.Location = New System.Drawing.Point(6, 276)
        Me.Panel31.Name = "Panel31"
        Me.Panel31.Size = New System.Drawing.Size(320, 52)
        Me.Panel31.TabIndex = 409
        '
        'RadioButton65
        '
        Me.RadioButton65.AutoSize = True
        Me.RadioButton65.Location = New System.Drawing.Point(4, 4)
        Me.RadioButton65.Name = "RadioButton65"
        Me.RadioButton65.Size = New System.Drawing.Size(310, 16)
        Me.RadioButton65.TabIndex = 410
        Me.RadioButton65.Text = "選択２"
        Me.RadioButton65.UseVisualStyleBackColor = True
        '
        'RadioButton66
        '
        Me.RadioButton66.Checked = True
        Me.RadioButton66.AutoSize = True
        Me.RadioButton66.Location = New System.Drawing.Point(4, 26)
        Me.RadioButton66.Name = "RadioButton66"
        Me.RadioButton66.Size = New System.Drawing.Size(310, 16)
        Me.RadioButton66.TabIndex = 411
        Me.RadioButton66.Text = "選択１"
        Me.RadioButton66.UseVisualStyleBackColor = True
        '
        'Panel32
        '
        Me.Panel32.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel32.Controls.Add(Me.RadioButton65)
        Me.Panel32.Controls.Add(Me.RadioButton66)
        Me.Panel32.Location = New System.Drawing.Point(6, 334)
        Me.Panel32.Name = "Panel32"
        Me.Panel32.Size = New System.Drawing.Size(320, 52)
        Me.Panel32.TabIndex = 412
        '
        'RadioButton37
        '
        Me.RadioButton37.AutoSize = True
        Me.RadioButton37.Location = New System.Drawing.Point(4, 4)
        Me.RadioButton37.Name = "RadioButton37"
        Me.RadioButton37.Size = New System.Drawing.Size(310, 16)
        Me.RadioButton37.TabIndex = 413
        Me.RadioButton37.Text = "歯面描画中"
        Me.RadioButton37.UseVisualStyleBackColor = True
        '
        'Panel33
        '
        Me.Panel33.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel33.Controls.Add(Me.RadioButton37)
        Me.Panel33.Location = New System.Drawing.Point(6, 392)
        Me.Panel33.Name = "Panel33"
        Me.Panel33.Size = New System.Drawing.Size(320, 30)
        Me.Panel33.TabIndex = 414
        '
        'Label142
        '
        Me.Label142.AutoSize = False
        Me.Label142.Location = New System.Drawing.Point(6, 430)
        Me.Label142.Name = "Label142"
        Me.Label142.Size = New System.Drawing.Size(210, 16)
        Me.Label142.TabIndex = 415
        Me.Label142.Text = "線種"
        '
        'TextBox70
        '
        Me.TextBox70.Location = New System.Drawing.Point(221, 428)
        Me.TextBox70.Name = "TextBox70"
        Me.TextBox70.Size = New System.Drawing.Size(110, 19)
        Me.TextBox70.TabIndex = 416
        Me.TextBox70.Text = "0"
        '
        'Label143
        '
        Me.Label143.AutoSize = False
        Me.Label143.Location = New System.Drawing.Point(6, 452)
        Me.Label143.Name = "Label143"
        Me.Label143.Size = New System.Drawing.Size(210, 16)
        Me.Label143.TabIndex = 417
        Me.Label143.Text = "読込ファイル"
        '
        'TextBox16
        '
        Me.TextBox16.Location = New System.Drawing.Point(221, 450)
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.Size = New System.Drawing.Size(110, 19)
        Me.TextBox16.TabIndex = 418
        Me.TextBox16.Text = ""
        '
        'Label144
        '
        Me.Label144.AutoSize = False
        Me.Label144.Location = New System.Drawing.Point(6, 474)
        Me.Label144.Name = "Label144"
        Me.Label144.Size = New System.Drawing.Size(210, 16)
        Me.Label144.TabIndex = 419
        Me.Label144.Text = "実行フラグ"
        '
        'TextBox93
        '
        Me.TextBox93.Location = New System.Drawing.Point(221, 472)
        Me.TextBox93.Name = "TextBox93"
        Me.TextBox93.Size = New System.Drawing.Size(110, 19)
        Me.TextBox93.TabIndex = 420
        Me.TextBox93.Text = "0"
        '
        'Label145
        '
        Me.Label145.AutoSize = False
        Me.Label145.Location = New System.Drawing.Point(6, 496)
        Me.Label145.Name = "Label145"
        Me.Label145.Size = New System.Drawing.Size(210, 16)
        Me.Label145.TabIndex = 421
        Me.Label145.Text = "停止フラグ"
        '
        'TextBox106
        '
        Me.TextBox106.Location = New System.Drawing.Point(221, 494)
        Me.TextBox106.Name = "TextBox106"
        Me.TextBox106.Size = New System.Drawing.Size(110, 19)
        Me.TextBox106.TabIndex = 422
        Me.TextBox106.Text = "0"
        '
        'TabPage16
        '
        Me.TabPage16.Controls.Add(Me.Panel28)
        Me.TabPage16.Controls.Add(Me.CheckBox9)
        Me.TabPage16.Controls.Add(Me.CheckBox10)
        Me.TabPage16.Controls.Add(Me.CheckBox11)
        Me.TabPage16.Controls.Add(Me.CheckBox12)
        Me.TabPage16.Controls.Add(Me.Panel30)
        Me.TabPage16.Controls.Add(Me.Panel31)
        Me.TabPage16.Controls.Add(Me.Panel32)
        Me.TabPage16.Controls.Add(Me.Panel33)
        Me.TabPage16.Controls.Add(Me.Label142)
        Me.TabPage16.Controls.Add(Me.TextBox70)
        Me.TabPage16.Controls.Add(Me.Label143)
        Me.TabPage16.Controls.Add(Me.TextBox16)
        Me.TabPage16.Controls.Add(Me.Label144)
        Me.TabPage16.Controls.Add(Me.TextBox93)
        Me.TabPage16.Controls.Add(Me.Label145)
        Me.TabPage16.Controls.Add(Me.TextBox106)
        Me.TabPage16.AutoScroll = True
        Me.TabPage16.Location = New System.Drawing.Point(4, 22)
        Me.TabPage16.Name = "TabPage16"
        Me.TabPage16.Size = New System.Drawing.Size(1292, 674)
        Me.TabPage16.TabIndex = 423
        Me.TabPage16.Text = "特性図系列"
        Me.TabPage16.UseVisualStyleBackColor = True
        '
        'TabPage17
        '
        Me.TabPage17.AutoScroll = True
        Me.TabPage17.Location = New System.Drawing.Point(4, 22)
        Me.TabPage17.Name = "TabPage17"
        Me.TabPage17.Size = New System.Drawing.Size(1292, 674)
        Me.TabPage17.TabIndex = 424
        Me.TabPage17.Text = "予備17"
        Me.TabPage17.UseVisualStyleBackColor = True
        '
        'Label146
        '
        Me.Label146.AutoSize = False
        Me.Label146.Location = New System.Drawing.Point(6, 8)
        Me.Label146.Name = "Label146"
        Me.Label146.Size = New System.Drawing.Size(210, 16)
        Me.Label146.TabIndex = 425
        Me.Label146.Text = "設計値 109"
        '
        'TextBox108
        '
        Me.TextBox108.Location = New System.Drawing.Point(221, 6)
        Me.TextBox108.Name = "TextBox108"
        Me.TextBox108.Size = New System.Drawing.Size(110, 19)
        Me.TextBox108.TabIndex = 426
        Me.TextBox108.Text = "0"
        '
        'Label147
        '
        Me.Label147.AutoSize = False
        Me.Label147.Location = New System.Drawing.Point(6, 30)
        Me.Label147.Name = "Label147"
        Me.Label147.Size = New System.Drawing.Size(210, 16)
        Me.Label147.TabIndex = 427
        Me.Label147.Text = "設計値 110"
        '
        'TextBox110
        '
        Me.TextBox110.Location = New System.Drawing.Point(221, 28)
        Me.TextBox110.Name = "TextBox110"
        Me.TextBox110.Size = New System.Drawing.Size(110, 19)
        Me.TextBox110.TabIndex = 428
        Me.TextBox110.Text = "0"
        '
        'Label148
        '
        Me.Label148.AutoSize = False
        Me.Label148.Location = New System.Drawing.Point(6, 52)
        Me.Label148.Name = "Label148"
        Me.Label148.Size = New System.Drawing.Size(210, 16)
        Me.Label148.TabIndex = 429
        Me.Label148.Text = "設計値 65"
        '
        'TextBox144
        '
        Me.TextBox144.Location = New System.Drawing.Point(221, 50)
        Me.TextBox144.Name = "TextBox144"
        Me.TextBox144.Size = New System.Drawing.Size(110, 19)
        Me.TextBox144.TabIndex = 430
        Me.TextBox144.Text = "0"
        '
        'Label149
        '
        Me.Label149.AutoSize = False
        Me.Label149.Location = New System.Drawing.Point(6, 74)
        Me.Label149.Name = "Label149"
        Me.Label149.Size = New System.Drawing.Size(210, 16)
        Me.Label149.TabIndex = 431
        Me.Label149.Text = "設計値 66"
        '
        'TextBox142
        '
        Me.TextBox142.Location = New System.Drawing.Point(221, 72)
        Me.TextBox142.Name = "TextBox142"
        Me.TextBox142.Size = New System.Drawing.Size(110, 19)
        Me.TextBox142.TabIndex = 432
        Me.TextBox142.Text = "0"
        '
        'Label150
        '
        Me.Label150.AutoSize = False
        Me.Label150.Location = New System.Drawing.Point(6, 96)
        Me.Label150.Name = "Label150"
        Me.Label150.Size = New System.Drawing.Size(210, 16)
        Me.Label150.TabIndex = 433
        Me.Label150.Text = "TextBox97"
        '
        'TextBox97
        '
        Me.TextBox97.Location = New System.Drawing.Point(221, 94)
        Me.TextBox97.Name = "TextBox97"
        Me.TextBox97.Size = New System.Drawing.Size(110, 19)
        Me.TextBox97.TabIndex = 434
        Me.TextBox97.Text = "0"
        '
        'Label151
        '
        Me.Label151.AutoSize = False
        Me.Label151.Location = New System.Drawing.Point(6, 118)
        Me.Label151.Name = "Label151"
        Me.Label151.Size = New System.Drawing.Size(210, 16)
        Me.Label151.TabIndex = 435
        Me.Label151.Text = "TextBox98"
        '
        'TextBox98
        '
        Me.TextBox98.Location = New System.Drawing.Point(221, 116)
        Me.TextBox98.Name = "TextBox98"
        Me.TextBox98.Size = New System.Drawing.Size(110, 19)
        Me.TextBox98.TabIndex = 436
        Me.TextBox98.Text = "0"
        '
        'Label152
        '
        Me.Label152.AutoSize = False
        Me.Label152.Location = New System.Drawing.Point(6, 140)
        Me.Label152.Name = "Label152"
        Me.Label152.Size = New System.Drawing.Size(210, 16)
        Me.Label152.TabIndex = 437
        Me.Label152.Text = "TextBox180"
        '
        'TextBox180
        '
        Me.TextBox180.Location = New System.Drawing.Point(221, 138)
        Me.TextBox180.Name = "TextBox180"
        Me.TextBox180.Size = New System.Drawing.Size(110, 19)
        Me.TextBox180.TabIndex = 438
        Me.TextBox180.Text = "0"
        '
        'Label153
        '
        Me.Label153.AutoSize = False
        Me.Label153.Location = New System.Drawing.Point(6, 162)
        Me.Label153.Name = "Label153"
        Me.Label153.Size = New System.Drawing.Size(210, 16)
        Me.Label153.TabIndex = 439
        Me.Label153.Text = "TextBox182"
        '
        'TextBox182
        '
        Me.TextBox182.Location = New System.Drawing.Point(221, 160)
        Me.TextBox182.Name = "TextBox182"
        Me.TextBox182.Size = New System.Drawing.Size(110, 19)
        Me.TextBox182.TabIndex = 440
        Me.TextBox182.Text = "0"
        '
        'Label154
        '
        Me.Label154.AutoSize = False
        Me.Label154.Location = New System.Drawing.Point(6, 184)
        Me.Label154.Name = "Label154"
        Me.Label154.Size = New System.Drawing.Size(210, 16)
        Me.Label154.TabIndex = 441
        Me.Label154.Text = "TextBox207"
        '
        'TextBox207
        '
        Me.TextBox207.Location = New System.Drawing.Point(221, 182)
        Me.TextBox207.Name = "TextBox207"
        Me.TextBox207.Size = New System.Drawing.Size(110, 19)
        Me.TextBox207.TabIndex = 442
        Me.TextBox207.Text = "0"
        '
        'Label155
        '
        Me.Label155.AutoSize = False
        Me.Label155.Location = New System.Drawing.Point(6, 206)
        Me.Label155.Name = "Label155"
        Me.Label155.Size = New System.Drawing.Size(210, 16)
        Me.Label155.TabIndex = 443
        Me.Label155.Text = "TextBox198"
        '
        'TextBox198
        '
        Me.TextBox198.Location = New System.Drawing.Point(221, 204)
        Me.TextBox198.Name = "TextBox198"
        Me.TextBox198.Size = New System.Drawing.Size(110, 19)
        Me.TextBox198.TabIndex = 444
        Me.TextBox198.Text = "0"
        '
        'Label156
        '
        Me.Label156.AutoSize = False
        Me.Label156.Location = New System.Drawing.Point(6, 228)
        Me.Label156.Name = "Label156"
        Me.Label156.Size = New System.Drawing.Size(210, 16)
        Me.Label156.TabIndex = 445
        Me.Label156.Text = "TextBox206"
        '
        'TextBox206
        '
        Me.TextBox206.Location = New System.Drawing.Point(221, 226)
        Me.TextBox206.Name = "TextBox206"
        Me.TextBox206.Size = New System.Drawing.Size(110, 19)
        Me.TextBox206.TabIndex = 446
        Me.TextBox206.Text = "0"
        '
        'Label157
        '
        Me.Label157.AutoSize = False
        Me.Label157.Location = New System.Drawing.Point(6, 250)
        Me.Label157.Name = "Label157"
        Me.Label157.Size = New System.Drawing.Size(210, 16)
        Me.Label157.TabIndex = 447
        Me.Label157.Text = "TextBox197"
        '
        'TextBox197
        '
        Me.TextBox197.Location = New System.Drawing.Point(221, 248)
        Me.TextBox197.Name = "TextBox197"
        Me.TextBox197.Size = New System.Drawing.Size(110, 19)
        Me.TextBox197.TabIndex = 448
        Me.TextBox197.Text = "0"
        '
        'Label158
        '
        Me.Label158.AutoSize = False
        Me.Label158.Location = New System.Drawing.Point(6, 272)
        Me.Label158.Name = "Label158"
        Me.Label158.Size = New System.Drawing.Size(210, 16)
        Me.Label158.TabIndex = 449
        Me.Label158.Text = "TextBox190"
        '
        'TextBox190
        '
        Me.TextBox190.Location = New System.Drawing.Point(221, 270)
        Me.TextBox190.Name = "TextBox190"
        Me.TextBox190.Size = New System.Drawing.Size(110, 19)
        Me.TextBox190.TabIndex = 450
        Me.TextBox190.Text = "0"
        '
        'Label159
        '
        Me.Label159.AutoSize = False
        Me.Label159.Location = New System.Drawing.Point(6, 294)
        Me.Label159.Name = "Label159"
        Me.Label159.Size = New System.Drawing.Size(210, 16)
        Me.Label159.TabIndex = 451
        Me.Label159.Text = "TextBox200"
        '
        'TextBox200
        '
        Me.TextBox200.Location = New System.Drawing.Point(221, 292)
        Me.TextBox200.Name = "TextBox200"
        Me.TextBox200.Size = New System.Drawing.Size(110, 19)
        Me.TextBox200.TabIndex = 452
        Me.TextBox200.Text = "0"
        '
        'Label160
        '
        Me.Label160.AutoSize = False
        Me.Label160.Location = New System.Drawing.Point(6, 316)
        Me.Label160.Name = "Label160"
        Me.Label160.Size = New System.Drawing.Size(210, 16)
        Me.Label160.TabIndex = 453
        Me.Label160.Text = "TextBox192"
        '
        'TextBox192
        '
        Me.TextBox192.Location = New System.Drawing.Point(221, 314)
        Me.TextBox192.Name = "TextBox192"
        Me.TextBox192.Size = New System.Drawing.Size(110, 19)
        Me.TextBox192.TabIndex = 454
        Me.TextBox192.Text = "0"
        '
        'Label161
        '
        Me.Label161.AutoSize = False
        Me.Label161.Location = New System.Drawing.Point(6, 338)
        Me.Label161.Name = "Label161"
        Me.Label161.Size = New System.Drawing.Size(210, 16)
        Me.Label161.TabIndex = 455
        Me.Label161.Text = "TextBox202"
        '
        'TextBox202
        '
        Me.TextBox202.Location = New System.Drawing.Point(221, 336)
        Me.TextBox202.Name = "TextBox202"
        Me.TextBox202.Size = New System.Drawing.Size(110, 19)
        Me.TextBox202.TabIndex = 456
        Me.TextBox202.Text = "0"
        '
        'Label162
        '
        Me.Label162.AutoSize = False
        Me.Label162.Location = New System.Drawing.Point(6, 360)
        Me.Label162.Name = "Label162"
        Me.Label162.Size = New System.Drawing.Size(210, 16)
        Me.Label162.TabIndex = 457
        Me.Label162.Text = "TextBox189"
        '
        'TextBox189
        '
        Me.TextBox189.Location = New System.Drawing.Point(221, 358)
        Me.TextBox189.Name = "TextBox189"
        Me.TextBox189.Size = New System.Drawing.Size(110, 19)
        Me.TextBox189.TabIndex = 458
        Me.TextBox189.Text = "0"
        '
        'Label163
        '
        Me.Label163.AutoSize = False
        Me.Label163.Location = New System.Drawing.Point(6, 382)
        Me.Label163.Name = "Label163"
        Me.Label163.Size = New System.Drawing.Size(210, 16)
        Me.Label163.TabIndex = 459
        Me.Label163.Text = "TextBox199"
        '
        'TextBox199
        '
        Me.TextBox199.Location = New System.Drawing.Point(221, 380)
        Me.TextBox199.Name = "TextBox199"
        Me.TextBox199.Size = New System.Drawing.Size(110, 19)
        Me.TextBox199.TabIndex = 460
        Me.TextBox199.Text = "0"
        '
        'TabPage18
        '
        Me.TabPage18.Controls.Add(Me.Label146)
        Me.TabPage18.Controls.Add(Me.TextBox108)
        Me.TabPage18.Controls.Add(Me.Label147)
        Me.TabPage18.Controls.Add(Me.TextBox110)
        Me.TabPage18.Controls.Add(Me.Label148)
        Me.TabPage18.Controls.Add(Me.TextBox144)
        Me.TabPage18.Controls.Add(Me.Label149)
        Me.TabPage18.Controls.Add(Me.TextBox142)
        Me.TabPage18.Controls.Add(Me.Label150)
        Me.TabPage18.Controls.Add(Me.TextBox97)
        Me.TabPage18.Controls.Add(Me.Label151)
        Me.TabPage18.Controls.Add(Me.TextBox98)
        Me.TabPage18.Controls.Add(Me.Label152)
        Me.TabPage18.Controls.Add(Me.TextBox180)
        Me.TabPage18.Controls.Add(Me.Label153)
        Me.TabPage18.Controls.Add(Me.TextBox182)
        Me.TabPage18.Controls.Add(Me.Label154)
        Me.TabPage18.Controls.Add(Me.TextBox207)
        Me.TabPage18.Controls.Add(Me.Label155)
        Me.TabPage18.Controls.Add(Me.TextBox198)
        Me.TabPage18.Controls.Add(Me.Label156)
        Me.TabPage18.Controls.Add(Me.TextBox206)
        Me.TabPage18.Controls.Add(Me.Label157)
        Me.TabPage18.Controls.Add(Me.TextBox197)
        Me.TabPage18.Controls.Add(Me.Label158)
        Me.TabPage18.Controls.Add(Me.TextBox190)
        Me.TabPage18.Controls.Add(Me.Label159)
        Me.TabPage18.Controls.Add(Me.TextBox200)
        Me.TabPage18.Controls.Add(Me.Label160)
        Me.TabPage18.Controls.Add(Me.TextBox192)
        Me.TabPage18.Controls.Add(Me.Label161)
        Me.TabPage18.Controls.Add(Me.TextBox202)
        Me.TabPage18.Controls.Add(Me.Label162)
        Me.TabPage18.Controls.Add(Me.TextBox189)
        Me.TabPage18.Controls.Add(Me.Label163)
        Me.TabPage18.Controls.Add(Me.TextBox199)
        Me.TabPage18.AutoScroll = True
        Me.TabPage18.Location = New System.Drawing.Point(4, 22)
        Me.TabPage18.Name = "TabPage18"
        Me.TabPage18.Size = New System.Drawing.Size(1292, 674)
        Me.TabPage18.TabIndex = 461
        Me.TabPage18.Text = "設計値"
        Me.TabPage18.UseVisualStyleBackColor = True
        '
        'TabPage19
        '
        Me.TabPage19.AutoScroll = True
        Me.TabPage19.Location = New System.Drawing.Point(4, 22)
        Me.TabPage19.Name = "TabPage19"
        Me.TabPage19.Size = New System.Drawing.Size(1292, 674)
        Me.TabPage19.TabIndex = 462
        Me.TabPage19.Text = "予備19"
        Me.TabPage19.UseVisualStyleBackColor = True
        '
        'TabPage20
        '
        Me.TabPage20.AutoScroll = True
        Me.TabPage20.Location = New System.Drawing.Point(4, 22)
        Me.TabPage20.Name = "TabPage20"
        Me.TabPage20.Size = New System.Drawing.Size(1292, 674)
        Me.TabPage20.TabIndex = 463
        Me.TabPage20.Text = "予備20"
        Me.TabPage20.UseVisualStyleBackColor = True
        '
        'TabPage21
        '
        Me.TabPage21.AutoScroll = True
        Me.TabPage21.Location = New System.Drawing.Point(4, 22)
        Me.TabPage21.Name = "TabPage21"
        Me.TabPage21.Size = New System.Drawing.Size(1292, 674)
        Me.TabPage21.TabIndex = 464
        Me.TabPage21.Text = "予備21"
        Me.TabPage21.UseVisualStyleBackColor = True
        '
        'HomeDetailSettings2Form
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(1300, 700)
        Me.Controls.Add(Me.TabControl1)
        Me.Name = "HomeDetailSettings2Form"
        Me.Text = "ホーム詳細設定Ⅱ"
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        Me.Panel5.ResumeLayout(False)
        Me.Panel5.PerformLayout()
        Me.Panel6.ResumeLayout(False)
        Me.Panel6.PerformLayout()
        Me.Panel8.ResumeLayout(False)
        Me.Panel8.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel14.ResumeLayout(False)
        Me.Panel14.PerformLayout()
        Me.Panel15.ResumeLayout(False)
        Me.Panel15.PerformLayout()
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        Me.Panel7.ResumeLayout(False)
        Me.Panel7.PerformLayout()
        Me.Panel16.ResumeLayout(False)
        Me.Panel16.PerformLayout()
        Me.Panel17.ResumeLayout(False)
        Me.Panel17.PerformLayout()
        Me.Panel18.ResumeLayout(False)
        Me.Panel18.PerformLayout()
        Me.TabPage4.ResumeLayout(False)
        Me.TabPage4.PerformLayout()
        Me.Panel10.ResumeLayout(False)
        Me.Panel10.PerformLayout()
        Me.Panel19.ResumeLayout(False)
        Me.Panel19.PerformLayout()
        Me.Panel20.ResumeLayout(False)
        Me.Panel20.PerformLayout()
        Me.Panel21.ResumeLayout(False)
        Me.Panel21.PerformLayout()
        Me.Panel23.ResumeLayout(False)
        Me.Panel23.PerformLayout()
        Me.Panel24.ResumeLayout(False)
        Me.Panel24.PerformLayout()
        Me.Panel25.ResumeLayout(False)
        Me.Panel25.PerformLayout()
        Me.Panel26.ResumeLayout(False)
        Me.Panel26.PerformLayout()
        Me.TabPage5.ResumeLayout(False)
        Me.TabPage5.PerformLayout()
        Me.Panel22.ResumeLayout(False)
        Me.Panel22.PerformLayout()
        Me.TabPage6.ResumeLayout(False)
        Me.TabPage6.PerformLayout()
        Me.Panel29.ResumeLayout(False)
        Me.Panel29.PerformLayout()
        Me.Panel9.ResumeLayout(False)
        Me.Panel9.PerformLayout()
        Me.Panel11.ResumeLayout(False)
        Me.Panel11.PerformLayout()
        Me.Panel12.ResumeLayout(False)
        Me.Panel12.PerformLayout()
        Me.Panel13.ResumeLayout(False)
        Me.Panel13.PerformLayout()
        Me.TabPage7.ResumeLayout(False)
        Me.TabPage7.PerformLayout()
        Me.Panel38.ResumeLayout(False)
        Me.Panel38.PerformLayout()
        Me.TabPage8.ResumeLayout(False)
        Me.TabPage8.PerformLayout()
        Me.Panel65.ResumeLayout(False)
        Me.Panel65.PerformLayout()
        Me.TabPage9.ResumeLayout(False)
        Me.TabPage9.PerformLayout()
        Me.Panel45.ResumeLayout(False)
        Me.Panel45.PerformLayout()
        Me.TabPage10.ResumeLayout(False)
        Me.TabPage10.PerformLayout()
        Me.TabPage11.ResumeLayout(False)
        Me.TabPage11.PerformLayout()
        Me.Panel43.ResumeLayout(False)
        Me.Panel43.PerformLayout()
        Me.TabPage12.ResumeLayout(False)
        Me.TabPage12.PerformLayout()
        Me.Panel59.ResumeLayout(False)
        Me.Panel59.PerformLayout()
        Me.TabPage13.ResumeLayout(False)
        Me.TabPage13.PerformLayout()
        Me.TabPage14.ResumeLayout(False)
        Me.TabPage14.PerformLayout()
        Me.TabPage15.ResumeLayout(False)
        Me.TabPage15.PerformLayout()
        Me.Panel62.ResumeLayout(False)
        Me.Panel62.PerformLayout()
        Me.Panel27.ResumeLayout(False)
        Me.Panel27.PerformLayout()
        Me.TabPage16.ResumeLayout(False)
        Me.TabPage16.PerformLayout()
        Me.Panel28.ResumeLayout(False)
        Me.Panel28.PerformLayout()
        Me.Panel30.ResumeLayout(False)
        Me.Panel30.PerformLayout()
        Me.Panel31.ResumeLayout(False)
        Me.Panel31.PerformLayout()
        Me.Panel32.ResumeLayout(False)
        Me.Panel32.PerformLayout()
        Me.Panel33.ResumeLayout(False)
        Me.Panel33.PerformLayout()
        Me.TabPage17.ResumeLayout(False)
        Me.TabPage17.PerformLayout()
        Me.TabPage18.ResumeLayout(False)
        Me.TabPage18.PerformLayout()
        Me.TabPage19.ResumeLayout(False)
        Me.TabPage19.PerformLayout()
        Me.TabPage20.ResumeLayout(False)
        Me.TabPage20.PerformLayout()
        Me.TabPage21.ResumeLayout(False)
        Me.TabPage21.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TextBox19 As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox4 As System.Windows.Forms.CheckBox
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents RadioButton9 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton10 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton3 As System.Windows.Forms.RadioButton
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton2 As System.Windows.Forms.RadioButton
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents RadioButton6 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton5 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton4 As System.Windows.Forms.RadioButton
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    Friend WithEvents RadioButton7 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton8 As System.Windows.Forms.RadioButton
    Friend WithEvents Panel8 As System.Windows.Forms.Panel
    Friend WithEvents RadioButton12 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton11 As System.Windows.Forms.RadioButton
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents CheckBox7 As System.Windows.Forms.CheckBox
    Friend WithEvents Panel14 As System.Windows.Forms.Panel
    Friend WithEvents RadioButton24 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton25 As System.Windows.Forms.RadioButton
    Friend WithEvents Panel15 As System.Windows.Forms.Panel
    Friend WithEvents RadioButton22 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton21 As System.Windows.Forms.RadioButton
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents TextBox49 As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents TextBox50 As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents TextBox51 As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents TextBox56 As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents TextBox55 As System.Windows.Forms.TextBox
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents Panel7 As System.Windows.Forms.Panel
    Friend WithEvents Panel16 As System.Windows.Forms.Panel
    Friend WithEvents RadioButton27 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton34 As System.Windows.Forms.RadioButton
    Friend WithEvents Panel17 As System.Windows.Forms.Panel
    Friend WithEvents RadioButton23 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton26 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton38 As System.Windows.Forms.RadioButton
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents TextBox42 As System.Windows.Forms.TextBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents TextBox41 As System.Windows.Forms.TextBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents TextBox20 As System.Windows.Forms.TextBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents TextBox22 As System.Windows.Forms.TextBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents TextBox24 As System.Windows.Forms.TextBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents TextBox23 As System.Windows.Forms.TextBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents TextBox76 As System.Windows.Forms.TextBox
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents TextBox77 As System.Windows.Forms.TextBox
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents TextBox44 As System.Windows.Forms.TextBox
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents TextBox43 As System.Windows.Forms.TextBox
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents TextBox30 As System.Windows.Forms.TextBox
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents TextBox31 As System.Windows.Forms.TextBox
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents TextBox26 As System.Windows.Forms.TextBox
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents TextBox27 As System.Windows.Forms.TextBox
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents TextBox25 As System.Windows.Forms.TextBox
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents TextBox75 As System.Windows.Forms.TextBox
    Friend WithEvents Panel18 As System.Windows.Forms.Panel
    Friend WithEvents RadioButton44 As System.Windows.Forms.RadioButton
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents Panel10 As System.Windows.Forms.Panel
    Friend WithEvents Panel19 As System.Windows.Forms.Panel
    Friend WithEvents RadioButton45 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton47 As System.Windows.Forms.RadioButton
    Friend WithEvents Panel20 As System.Windows.Forms.Panel
    Friend WithEvents RadioButton48 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton49 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton50 As System.Windows.Forms.RadioButton
    Friend WithEvents Panel21 As System.Windows.Forms.Panel
    Friend WithEvents RadioButton29 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton30 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton36 As System.Windows.Forms.RadioButton
    Friend WithEvents Panel23 As System.Windows.Forms.Panel
    Friend WithEvents RadioButton55 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton56 As System.Windows.Forms.RadioButton
    Friend WithEvents Panel24 As System.Windows.Forms.Panel
    Friend WithEvents RadioButton33 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton32 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton31 As System.Windows.Forms.RadioButton
    Friend WithEvents Panel25 As System.Windows.Forms.Panel
    Friend WithEvents RadioButton54 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton63 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton64 As System.Windows.Forms.RadioButton
    Friend WithEvents CheckBox8 As System.Windows.Forms.CheckBox
    Friend WithEvents Panel26 As System.Windows.Forms.Panel
    Friend WithEvents RadioButton35 As System.Windows.Forms.RadioButton
    Friend WithEvents TabPage4 As System.Windows.Forms.TabPage
    Friend WithEvents Panel22 As System.Windows.Forms.Panel
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents TextBox9 As System.Windows.Forms.TextBox
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents TextBox10 As System.Windows.Forms.TextBox
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents TextBox12 As System.Windows.Forms.TextBox
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents TextBox193 As System.Windows.Forms.TextBox
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents TextBox194 As System.Windows.Forms.TextBox
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents TextBox78 As System.Windows.Forms.TextBox
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents TextBox79 As System.Windows.Forms.TextBox
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents TextBox18 As System.Windows.Forms.TextBox
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents TextBox88 As System.Windows.Forms.TextBox
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents TextBox86 As System.Windows.Forms.TextBox
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents TextBox84 As System.Windows.Forms.TextBox
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents TextBox208 As System.Windows.Forms.TextBox
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents TextBox209 As System.Windows.Forms.TextBox
    Friend WithEvents Label164 As System.Windows.Forms.Label
    Friend WithEvents TextBox21 As System.Windows.Forms.TextBox
    Friend WithEvents Label165 As System.Windows.Forms.Label
    Friend WithEvents Label166 As System.Windows.Forms.Label
    Friend WithEvents Label167 As System.Windows.Forms.Label
    Friend WithEvents Label168 As System.Windows.Forms.Label
    Friend WithEvents Label169 As System.Windows.Forms.Label
    Friend WithEvents Label170 As System.Windows.Forms.Label
    Friend WithEvents Label171 As System.Windows.Forms.Label
    Friend WithEvents Label172 As System.Windows.Forms.Label
    Friend WithEvents Label173 As System.Windows.Forms.Label
    Friend WithEvents Label174 As System.Windows.Forms.Label
    Friend WithEvents Label175 As System.Windows.Forms.Label
    Friend WithEvents Label176 As System.Windows.Forms.Label
    Friend WithEvents Label177 As System.Windows.Forms.Label
    Friend WithEvents TextBox17 As System.Windows.Forms.TextBox
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents TextBox87 As System.Windows.Forms.TextBox
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents TextBox83 As System.Windows.Forms.TextBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents TabPage5 As System.Windows.Forms.TabPage
    Friend WithEvents Panel29 As System.Windows.Forms.Panel
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents TextBox8 As System.Windows.Forms.TextBox
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents TextBox7 As System.Windows.Forms.TextBox
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents TextBox6 As System.Windows.Forms.TextBox
    Friend WithEvents CheckBox2 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox3 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox5 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox6 As System.Windows.Forms.CheckBox
    Friend WithEvents Panel9 As System.Windows.Forms.Panel
    Friend WithEvents RadioButton17 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton18 As System.Windows.Forms.RadioButton
    Friend WithEvents Panel11 As System.Windows.Forms.Panel
    Friend WithEvents RadioButton15 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton16 As System.Windows.Forms.RadioButton
    Friend WithEvents Panel12 As System.Windows.Forms.Panel
    Friend WithEvents RadioButton13 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton14 As System.Windows.Forms.RadioButton
    Friend WithEvents Panel13 As System.Windows.Forms.Panel
    Friend WithEvents RadioButton19 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton20 As System.Windows.Forms.RadioButton
    Friend WithEvents TabPage6 As System.Windows.Forms.TabPage
    Friend WithEvents Panel38 As System.Windows.Forms.Panel
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents TextBox38 As System.Windows.Forms.TextBox
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents TextBox40 As System.Windows.Forms.TextBox
    Friend WithEvents Label48 As System.Windows.Forms.Label
    Friend WithEvents TextBox34 As System.Windows.Forms.TextBox
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents TextBox39 As System.Windows.Forms.TextBox
    Friend WithEvents Label50 As System.Windows.Forms.Label
    Friend WithEvents TextBox28 As System.Windows.Forms.TextBox
    Friend WithEvents Label51 As System.Windows.Forms.Label
    Friend WithEvents TextBox29 As System.Windows.Forms.TextBox
    Friend WithEvents Label52 As System.Windows.Forms.Label
    Friend WithEvents TextBox32 As System.Windows.Forms.TextBox
    Friend WithEvents Label53 As System.Windows.Forms.Label
    Friend WithEvents TextBox33 As System.Windows.Forms.TextBox
    Friend WithEvents Label54 As System.Windows.Forms.Label
    Friend WithEvents TextBox37 As System.Windows.Forms.TextBox
    Friend WithEvents Label55 As System.Windows.Forms.Label
    Friend WithEvents TextBox35 As System.Windows.Forms.TextBox
    Friend WithEvents Label56 As System.Windows.Forms.Label
    Friend WithEvents TextBox36 As System.Windows.Forms.TextBox
    Friend WithEvents Label57 As System.Windows.Forms.Label
    Friend WithEvents TextBox53 As System.Windows.Forms.TextBox
    Friend WithEvents Label58 As System.Windows.Forms.Label
    Friend WithEvents TextBox54 As System.Windows.Forms.TextBox
    Friend WithEvents Label59 As System.Windows.Forms.Label
    Friend WithEvents TextBox52 As System.Windows.Forms.TextBox
    Friend WithEvents Label60 As System.Windows.Forms.Label
    Friend WithEvents TextBox57 As System.Windows.Forms.TextBox
    Friend WithEvents Label61 As System.Windows.Forms.Label
    Friend WithEvents TextBox72 As System.Windows.Forms.TextBox
    Friend WithEvents Label62 As System.Windows.Forms.Label
    Friend WithEvents TextBox71 As System.Windows.Forms.TextBox
    Friend WithEvents TabPage7 As System.Windows.Forms.TabPage
    Friend WithEvents Panel65 As System.Windows.Forms.Panel
    Friend WithEvents Label63 As System.Windows.Forms.Label
    Friend WithEvents TextBox169 As System.Windows.Forms.TextBox
    Friend WithEvents Label64 As System.Windows.Forms.Label
    Friend WithEvents TextBox168 As System.Windows.Forms.TextBox
    Friend WithEvents Label65 As System.Windows.Forms.Label
    Friend WithEvents TextBox167 As System.Windows.Forms.TextBox
    Friend WithEvents Label66 As System.Windows.Forms.Label
    Friend WithEvents TextBox166 As System.Windows.Forms.TextBox
    Friend WithEvents Label67 As System.Windows.Forms.Label
    Friend WithEvents TextBox165 As System.Windows.Forms.TextBox
    Friend WithEvents Label68 As System.Windows.Forms.Label
    Friend WithEvents TextBox163 As System.Windows.Forms.TextBox
    Friend WithEvents Label69 As System.Windows.Forms.Label
    Friend WithEvents TextBox188 As System.Windows.Forms.TextBox
    Friend WithEvents Label70 As System.Windows.Forms.Label
    Friend WithEvents TextBox187 As System.Windows.Forms.TextBox
    Friend WithEvents Label71 As System.Windows.Forms.Label
    Friend WithEvents TextBox164 As System.Windows.Forms.TextBox
    Friend WithEvents Label72 As System.Windows.Forms.Label
    Friend WithEvents TextBox162 As System.Windows.Forms.TextBox
    Friend WithEvents Label73 As System.Windows.Forms.Label
    Friend WithEvents TextBox186 As System.Windows.Forms.TextBox
    Friend WithEvents Label74 As System.Windows.Forms.Label
    Friend WithEvents TextBox184 As System.Windows.Forms.TextBox
    Friend WithEvents Label75 As System.Windows.Forms.Label
    Friend WithEvents TextBox185 As System.Windows.Forms.TextBox
    Friend WithEvents Label76 As System.Windows.Forms.Label
    Friend WithEvents TextBox183 As System.Windows.Forms.TextBox
    Friend WithEvents Label77 As System.Windows.Forms.Label
    Friend WithEvents TextBox179 As System.Windows.Forms.TextBox
    Friend WithEvents Label78 As System.Windows.Forms.Label
    Friend WithEvents TextBox181 As System.Windows.Forms.TextBox
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents TabPage8 As System.Windows.Forms.TabPage
    Friend WithEvents Panel45 As System.Windows.Forms.Panel
    Friend WithEvents Label79 As System.Windows.Forms.Label
    Friend WithEvents TextBox89 As System.Windows.Forms.TextBox
    Friend WithEvents Label80 As System.Windows.Forms.Label
    Friend WithEvents TextBox90 As System.Windows.Forms.TextBox
    Friend WithEvents Label81 As System.Windows.Forms.Label
    Friend WithEvents TextBox91 As System.Windows.Forms.TextBox
    Friend WithEvents Label82 As System.Windows.Forms.Label
    Friend WithEvents TextBox92 As System.Windows.Forms.TextBox
    Friend WithEvents Label83 As System.Windows.Forms.Label
    Friend WithEvents TextBox111 As System.Windows.Forms.TextBox
    Friend WithEvents Label84 As System.Windows.Forms.Label
    Friend WithEvents TextBox112 As System.Windows.Forms.TextBox
    Friend WithEvents Label85 As System.Windows.Forms.Label
    Friend WithEvents TextBox120 As System.Windows.Forms.TextBox
    Friend WithEvents Label86 As System.Windows.Forms.Label
    Friend WithEvents TextBox121 As System.Windows.Forms.TextBox
    Friend WithEvents Label87 As System.Windows.Forms.Label
    Friend WithEvents TextBox122 As System.Windows.Forms.TextBox
    Friend WithEvents Label88 As System.Windows.Forms.Label
    Friend WithEvents TextBox123 As System.Windows.Forms.TextBox
    Friend WithEvents Label89 As System.Windows.Forms.Label
    Friend WithEvents TextBox124 As System.Windows.Forms.TextBox
    Friend WithEvents Label90 As System.Windows.Forms.Label
    Friend WithEvents TextBox125 As System.Windows.Forms.TextBox
    Friend WithEvents Label91 As System.Windows.Forms.Label
    Friend WithEvents TextBox126 As System.Windows.Forms.TextBox
    Friend WithEvents Label92 As System.Windows.Forms.Label
    Friend WithEvents TextBox127 As System.Windows.Forms.TextBox
    Friend WithEvents Label93 As System.Windows.Forms.Label
    Friend WithEvents TextBox128 As System.Windows.Forms.TextBox
    Friend WithEvents Label94 As System.Windows.Forms.Label
    Friend WithEvents TextBox129 As System.Windows.Forms.TextBox
    Friend WithEvents Label95 As System.Windows.Forms.Label
    Friend WithEvents TextBox130 As System.Windows.Forms.TextBox
    Friend WithEvents Label96 As System.Windows.Forms.Label
    Friend WithEvents TextBox131 As System.Windows.Forms.TextBox
    Friend WithEvents Label97 As System.Windows.Forms.Label
    Friend WithEvents TextBox132 As System.Windows.Forms.TextBox
    Friend WithEvents Label98 As System.Windows.Forms.Label
    Friend WithEvents TextBox133 As System.Windows.Forms.TextBox
    Friend WithEvents Label99 As System.Windows.Forms.Label
    Friend WithEvents TextBox134 As System.Windows.Forms.TextBox
    Friend WithEvents Label100 As System.Windows.Forms.Label
    Friend WithEvents TextBox135 As System.Windows.Forms.TextBox
    Friend WithEvents Label101 As System.Windows.Forms.Label
    Friend WithEvents TextBox136 As System.Windows.Forms.TextBox
    Friend WithEvents Label102 As System.Windows.Forms.Label
    Friend WithEvents TextBox137 As System.Windows.Forms.TextBox
    Friend WithEvents Label103 As System.Windows.Forms.Label
    Friend WithEvents TextBox138 As System.Windows.Forms.TextBox
    Friend WithEvents Label104 As System.Windows.Forms.Label
    Friend WithEvents TextBox139 As System.Windows.Forms.TextBox
    Friend WithEvents Label105 As System.Windows.Forms.Label
    Friend WithEvents TextBox140 As System.Windows.Forms.TextBox
    Friend WithEvents Label106 As System.Windows.Forms.Label
    Friend WithEvents TextBox141 As System.Windows.Forms.TextBox
    Friend WithEvents TabPage9 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage10 As System.Windows.Forms.TabPage
    Friend WithEvents Panel43 As System.Windows.Forms.Panel
    Friend WithEvents Label107 As System.Windows.Forms.Label
    Friend WithEvents TextBox58 As System.Windows.Forms.TextBox
    Friend WithEvents Label108 As System.Windows.Forms.Label
    Friend WithEvents TextBox59 As System.Windows.Forms.TextBox
    Friend WithEvents Label109 As System.Windows.Forms.Label
    Friend WithEvents TextBox60 As System.Windows.Forms.TextBox
    Friend WithEvents Label110 As System.Windows.Forms.Label
    Friend WithEvents TextBox61 As System.Windows.Forms.TextBox
    Friend WithEvents Label111 As System.Windows.Forms.Label
    Friend WithEvents TextBox62 As System.Windows.Forms.TextBox
    Friend WithEvents Label112 As System.Windows.Forms.Label
    Friend WithEvents TextBox63 As System.Windows.Forms.TextBox
    Friend WithEvents Label113 As System.Windows.Forms.Label
    Friend WithEvents TextBox64 As System.Windows.Forms.TextBox
    Friend WithEvents Label114 As System.Windows.Forms.Label
    Friend WithEvents TextBox65 As System.Windows.Forms.TextBox
    Friend WithEvents Label115 As System.Windows.Forms.Label
    Friend WithEvents TextBox66 As System.Windows.Forms.TextBox
    Friend WithEvents Label116 As System.Windows.Forms.Label
    Friend WithEvents TextBox67 As System.Windows.Forms.TextBox
    Friend WithEvents Label117 As System.Windows.Forms.Label
    Friend WithEvents TextBox68 As System.Windows.Forms.TextBox
    Friend WithEvents Label118 As System.Windows.Forms.Label
    Friend WithEvents TextBox69 As System.Windows.Forms.TextBox
    Friend WithEvents Label119 As System.Windows.Forms.Label
    Friend WithEvents TextBox73 As System.Windows.Forms.TextBox
    Friend WithEvents Label120 As System.Windows.Forms.Label
    Friend WithEvents TextBox74 As System.Windows.Forms.TextBox
    Friend WithEvents TabPage11 As System.Windows.Forms.TabPage
    Friend WithEvents Panel59 As System.Windows.Forms.Panel
    Friend WithEvents Label121 As System.Windows.Forms.Label
    Friend WithEvents TextBox148 As System.Windows.Forms.TextBox
    Friend WithEvents Label122 As System.Windows.Forms.Label
    Friend WithEvents TextBox149 As System.Windows.Forms.TextBox
    Friend WithEvents Label123 As System.Windows.Forms.Label
    Friend WithEvents TextBox150 As System.Windows.Forms.TextBox
    Friend WithEvents Label124 As System.Windows.Forms.Label
    Friend WithEvents TextBox151 As System.Windows.Forms.TextBox
    Friend WithEvents Label125 As System.Windows.Forms.Label
    Friend WithEvents TextBox152 As System.Windows.Forms.TextBox
    Friend WithEvents Label126 As System.Windows.Forms.Label
    Friend WithEvents TextBox153 As System.Windows.Forms.TextBox
    Friend WithEvents Label127 As System.Windows.Forms.Label
    Friend WithEvents TextBox154 As System.Windows.Forms.TextBox
    Friend WithEvents Label128 As System.Windows.Forms.Label
    Friend WithEvents TextBox155 As System.Windows.Forms.TextBox
    Friend WithEvents Label129 As System.Windows.Forms.Label
    Friend WithEvents TextBox156 As System.Windows.Forms.TextBox
    Friend WithEvents Label130 As System.Windows.Forms.Label
    Friend WithEvents TextBox157 As System.Windows.Forms.TextBox
    Friend WithEvents Label131 As System.Windows.Forms.Label
    Friend WithEvents TextBox158 As System.Windows.Forms.TextBox
    Friend WithEvents Label132 As System.Windows.Forms.Label
    Friend WithEvents TextBox159 As System.Windows.Forms.TextBox
    Friend WithEvents TabPage12 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage13 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage14 As System.Windows.Forms.TabPage
    Friend WithEvents Panel62 As System.Windows.Forms.Panel
    Friend WithEvents Panel27 As System.Windows.Forms.Panel
    Friend WithEvents RadioButton51 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton52 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton53 As System.Windows.Forms.RadioButton
    Friend WithEvents Label133 As System.Windows.Forms.Label
    Friend WithEvents TextBox171 As System.Windows.Forms.TextBox
    Friend WithEvents Label134 As System.Windows.Forms.Label
    Friend WithEvents TextBox172 As System.Windows.Forms.TextBox
    Friend WithEvents Label135 As System.Windows.Forms.Label
    Friend WithEvents TextBox174 As System.Windows.Forms.TextBox
    Friend WithEvents Label136 As System.Windows.Forms.Label
    Friend WithEvents TextBox173 As System.Windows.Forms.TextBox
    Friend WithEvents Label137 As System.Windows.Forms.Label
    Friend WithEvents TextBox170 As System.Windows.Forms.TextBox
    Friend WithEvents Label138 As System.Windows.Forms.Label
    Friend WithEvents TextBox175 As System.Windows.Forms.TextBox
    Friend WithEvents Label139 As System.Windows.Forms.Label
    Friend WithEvents TextBox177 As System.Windows.Forms.TextBox
    Friend WithEvents Label140 As System.Windows.Forms.Label
    Friend WithEvents TextBox176 As System.Windows.Forms.TextBox
    Friend WithEvents Label141 As System.Windows.Forms.Label
    Friend WithEvents TextBox178 As System.Windows.Forms.TextBox
    Friend WithEvents TabPage15 As System.Windows.Forms.TabPage
    Friend WithEvents Panel28 As System.Windows.Forms.Panel
    Friend WithEvents RadioButton28 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton39 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton40 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton42 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton41 As System.Windows.Forms.RadioButton
    Friend WithEvents CheckBox9 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox10 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox11 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox12 As System.Windows.Forms.CheckBox
    Friend WithEvents Panel30 As System.Windows.Forms.Panel
    Friend WithEvents RadioButton57 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton58 As System.Windows.Forms.RadioButton
    Friend WithEvents Panel31 As System.Windows.Forms.Panel
    Friend WithEvents RadioButton59 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton60 As System.Windows.Forms.RadioButton
    Friend WithEvents Panel32 As System.Windows.Forms.Panel
    Friend WithEvents RadioButton65 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton66 As System.Windows.Forms.RadioButton
    Friend WithEvents Panel33 As System.Windows.Forms.Panel
    Friend WithEvents RadioButton37 As System.Windows.Forms.RadioButton
    Friend WithEvents Label142 As System.Windows.Forms.Label
    Friend WithEvents TextBox70 As System.Windows.Forms.TextBox
    Friend WithEvents Label143 As System.Windows.Forms.Label
    Friend WithEvents TextBox16 As System.Windows.Forms.TextBox
    Friend WithEvents Label144 As System.Windows.Forms.Label
    Friend WithEvents TextBox93 As System.Windows.Forms.TextBox
    Friend WithEvents Label145 As System.Windows.Forms.Label
    Friend WithEvents TextBox106 As System.Windows.Forms.TextBox
    Friend WithEvents TabPage16 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage17 As System.Windows.Forms.TabPage
    Friend WithEvents Label146 As System.Windows.Forms.Label
    Friend WithEvents TextBox108 As System.Windows.Forms.TextBox
    Friend WithEvents Label147 As System.Windows.Forms.Label
    Friend WithEvents TextBox110 As System.Windows.Forms.TextBox
    Friend WithEvents Label148 As System.Windows.Forms.Label
    Friend WithEvents TextBox144 As System.Windows.Forms.TextBox
    Friend WithEvents Label149 As System.Windows.Forms.Label
    Friend WithEvents TextBox142 As System.Windows.Forms.TextBox
    Friend WithEvents Label150 As System.Windows.Forms.Label
    Friend WithEvents TextBox97 As System.Windows.Forms.TextBox
    Friend WithEvents Label151 As System.Windows.Forms.Label
    Friend WithEvents TextBox98 As System.Windows.Forms.TextBox
    Friend WithEvents Label152 As System.Windows.Forms.Label
    Friend WithEvents TextBox180 As System.Windows.Forms.TextBox
    Friend WithEvents Label153 As System.Windows.Forms.Label
    Friend WithEvents TextBox182 As System.Windows.Forms.TextBox
    Friend WithEvents Label154 As System.Windows.Forms.Label
    Friend WithEvents TextBox207 As System.Windows.Forms.TextBox
    Friend WithEvents Label155 As System.Windows.Forms.Label
    Friend WithEvents TextBox198 As System.Windows.Forms.TextBox
    Friend WithEvents Label156 As System.Windows.Forms.Label
    Friend WithEvents TextBox206 As System.Windows.Forms.TextBox
    Friend WithEvents Label157 As System.Windows.Forms.Label
    Friend WithEvents TextBox197 As System.Windows.Forms.TextBox
    Friend WithEvents Label158 As System.Windows.Forms.Label
    Friend WithEvents TextBox190 As System.Windows.Forms.TextBox
    Friend WithEvents Label159 As System.Windows.Forms.Label
    Friend WithEvents TextBox200 As System.Windows.Forms.TextBox
    Friend WithEvents Label160 As System.Windows.Forms.Label
    Friend WithEvents TextBox192 As System.Windows.Forms.TextBox
    Friend WithEvents Label161 As System.Windows.Forms.Label
    Friend WithEvents TextBox202 As System.Windows.Forms.TextBox
    Friend WithEvents Label162 As System.Windows.Forms.Label
    Friend WithEvents TextBox189 As System.Windows.Forms.TextBox
    Friend WithEvents Label163 As System.Windows.Forms.Label
    Friend WithEvents TextBox199 As System.Windows.Forms.TextBox
    Friend WithEvents TabPage18 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage19 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage20 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage21 As System.Windows.Forms.TabPage
End Class
