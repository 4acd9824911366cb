Partial Class frmSelectIcon
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.PictureBox2 = New System.Windows.Forms.PictureBox
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.PictureBox3 = New System.Windows.Forms.PictureBox
        Me.Panel4 = New System.Windows.Forms.Panel
        Me.PictureBox4 = New System.Windows.Forms.PictureBox
        Me.Panel5 = New System.Windows.Forms.Panel
        Me.PictureBox5 = New System.Windows.Forms.PictureBox
        Me.Panel6 = New System.Windows.Forms.Panel
        Me.PictureBox6 = New System.Windows.Forms.PictureBox
        Me.Panel7 = New System.Windows.Forms.Panel
        Me.PictureBox7 = New System.Windows.Forms.PictureBox
        Me.Panel8 = New System.Windows.Forms.Panel
        Me.PictureBox8 = New System.Windows.Forms.PictureBox
        Me.Panel9 = New System.Windows.Forms.Panel
        Me.PictureBox9 = New System.Windows.Forms.PictureBox
        Me.Panel10 = New System.Windows.Forms.Panel
        Me.PictureBox10 = New System.Windows.Forms.PictureBox
        Me.Panel11 = New System.Windows.Forms.Panel
        Me.PictureBox11 = New System.Windows.Forms.PictureBox
        Me.Panel12 = New System.Windows.Forms.Panel
        Me.PictureBox12 = New System.Windows.Forms.PictureBox
        Me.Panel13 = New System.Windows.Forms.Panel
        Me.PictureBox13 = New System.Windows.Forms.PictureBox
        Me.Panel14 = New System.Windows.Forms.Panel
        Me.PictureBox14 = New System.Windows.Forms.PictureBox
        Me.Panel15 = New System.Windows.Forms.Panel
        Me.PictureBox15 = New System.Windows.Forms.PictureBox
        Me.Panel16 = New System.Windows.Forms.Panel
        Me.PictureBox16 = New System.Windows.Forms.PictureBox
        Me.Panel17 = New System.Windows.Forms.Panel
        Me.PictureBox17 = New System.Windows.Forms.PictureBox
        Me.Panel18 = New System.Windows.Forms.Panel
        Me.PictureBox18 = New System.Windows.Forms.PictureBox
        Me.Panel19 = New System.Windows.Forms.Panel
        Me.PictureBox19 = New System.Windows.Forms.PictureBox
        Me.Panel20 = New System.Windows.Forms.Panel
        Me.PictureBox20 = New System.Windows.Forms.PictureBox
        Me.Panel21 = New System.Windows.Forms.Panel
        Me.PictureBox21 = New System.Windows.Forms.PictureBox
        Me.Panel22 = New System.Windows.Forms.Panel
        Me.PictureBox22 = New System.Windows.Forms.PictureBox
        Me.Panel23 = New System.Windows.Forms.Panel
        Me.PictureBox23 = New System.Windows.Forms.PictureBox
        Me.Panel24 = New System.Windows.Forms.Panel
        Me.PictureBox24 = New System.Windows.Forms.PictureBox
        Me.Panel25 = New System.Windows.Forms.Panel
        Me.PictureBox25 = New System.Windows.Forms.PictureBox
        Me.Panel26 = New System.Windows.Forms.Panel
        Me.PictureBox26 = New System.Windows.Forms.PictureBox
        Me.Panel27 = New System.Windows.Forms.Panel
        Me.PictureBox27 = New System.Windows.Forms.PictureBox
        Me.Panel28 = New System.Windows.Forms.Panel
        Me.PictureBox28 = New System.Windows.Forms.PictureBox
        Me.Panel29 = New System.Windows.Forms.Panel
        Me.PictureBox29 = New System.Windows.Forms.PictureBox
        Me.Panel30 = New System.Windows.Forms.Panel
        Me.PictureBox30 = New System.Windows.Forms.PictureBox
        Me.Panel31 = New System.Windows.Forms.Panel
        Me.PictureBox31 = New System.Windows.Forms.PictureBox
        Me.Panel32 = New System.Windows.Forms.Panel
        Me.PictureBox32 = New System.Windows.Forms.PictureBox
        Me.Panel33 = New System.Windows.Forms.Panel
        Me.PictureBox33 = New System.Windows.Forms.PictureBox
        Me.Panel34 = New System.Windows.Forms.Panel
        Me.PictureBox34 = New System.Windows.Forms.PictureBox
        Me.Panel35 = New System.Windows.Forms.Panel
        Me.PictureBox35 = New System.Windows.Forms.PictureBox
        Me.Panel36 = New System.Windows.Forms.Panel
        Me.PictureBox36 = New System.Windows.Forms.PictureBox
        Me.Panel37 = New System.Windows.Forms.Panel
        Me.PictureBox37 = New System.Windows.Forms.PictureBox
        Me.Panel38 = New System.Windows.Forms.Panel
        Me.PictureBox38 = New System.Windows.Forms.PictureBox
        Me.Panel39 = New System.Windows.Forms.Panel
        Me.PictureBox39 = New System.Windows.Forms.PictureBox
        Me.Panel40 = New System.Windows.Forms.Panel
        Me.PictureBox40 = New System.Windows.Forms.PictureBox
        Me.Panel41 = New System.Windows.Forms.Panel
        Me.PictureBox41 = New System.Windows.Forms.PictureBox
        Me.Panel42 = New System.Windows.Forms.Panel
        Me.PictureBox42 = New System.Windows.Forms.PictureBox
        Me.Panel43 = New System.Windows.Forms.Panel
        Me.PictureBox43 = New System.Windows.Forms.PictureBox
        Me.Panel44 = New System.Windows.Forms.Panel
        Me.PictureBox44 = New System.Windows.Forms.PictureBox
        Me.Panel45 = New System.Windows.Forms.Panel
        Me.PictureBox45 = New System.Windows.Forms.PictureBox
        Me.Panel46 = New System.Windows.Forms.Panel
        Me.PictureBox46 = New System.Windows.Forms.PictureBox
        Me.Panel47 = New System.Windows.Forms.Panel
        Me.PictureBox47 = New System.Windows.Forms.PictureBox
        Me.Panel48 = New System.Windows.Forms.Panel
        Me.PictureBox48 = New System.Windows.Forms.PictureBox
        Me.Panel49 = New System.Windows.Forms.Panel
        Me.PictureBox49 = New System.Windows.Forms.PictureBox
        Me.Panel50 = New System.Windows.Forms.Panel
        Me.PictureBox50 = New System.Windows.Forms.PictureBox
        Me.Panel51 = New System.Windows.Forms.Panel
        Me.PictureBox51 = New System.Windows.Forms.PictureBox
        Me.Panel52 = New System.Windows.Forms.Panel
        Me.PictureBox52 = New System.Windows.Forms.PictureBox
        Me.Panel53 = New System.Windows.Forms.Panel
        Me.PictureBox53 = New System.Windows.Forms.PictureBox
        Me.Panel54 = New System.Windows.Forms.Panel
        Me.PictureBox54 = New System.Windows.Forms.PictureBox
        Me.Panel55 = New System.Windows.Forms.Panel
        Me.PictureBox55 = New System.Windows.Forms.PictureBox
        Me.Panel56 = New System.Windows.Forms.Panel
        Me.PictureBox56 = New System.Windows.Forms.PictureBox
        Me.Panel57 = New System.Windows.Forms.Panel
        Me.PictureBox57 = New System.Windows.Forms.PictureBox
        Me.Panel58 = New System.Windows.Forms.Panel
        Me.PictureBox58 = New System.Windows.Forms.PictureBox
        Me.Panel59 = New System.Windows.Forms.Panel
        Me.PictureBox59 = New System.Windows.Forms.PictureBox
        Me.Panel60 = New System.Windows.Forms.Panel
        Me.PictureBox60 = New System.Windows.Forms.PictureBox
        Me.Panel61 = New System.Windows.Forms.Panel
        Me.PictureBox61 = New System.Windows.Forms.PictureBox
        Me.Panel62 = New System.Windows.Forms.Panel
        Me.PictureBox62 = New System.Windows.Forms.PictureBox
        Me.Panel63 = New System.Windows.Forms.Panel
        Me.PictureBox63 = New System.Windows.Forms.PictureBox
        Me.Panel64 = New System.Windows.Forms.Panel
        Me.PictureBox64 = New System.Windows.Forms.PictureBox
        Me.Panel65 = New System.Windows.Forms.Panel
        Me.PictureBox65 = New System.Windows.Forms.PictureBox
        Me.Panel66 = New System.Windows.Forms.Panel
        Me.PictureBox66 = New System.Windows.Forms.PictureBox
        Me.Panel67 = New System.Windows.Forms.Panel
        Me.PictureBox67 = New System.Windows.Forms.PictureBox
        Me.Panel68 = New System.Windows.Forms.Panel
        Me.PictureBox68 = New System.Windows.Forms.PictureBox
        Me.Panel69 = New System.Windows.Forms.Panel
        Me.PictureBox69 = New System.Windows.Forms.PictureBox
        Me.Panel70 = New System.Windows.Forms.Panel
        Me.PictureBox70 = New System.Windows.Forms.PictureBox
        Me.Panel71 = New System.Windows.Forms.Panel
        Me.PictureBox71 = New System.Windows.Forms.PictureBox
        Me.Panel72 = New System.Windows.Forms.Panel
        Me.PictureBox72 = New System.Windows.Forms.PictureBox
        Me.Panel73 = New System.Windows.Forms.Panel
        Me.PictureBox73 = New System.Windows.Forms.PictureBox
        Me.Panel74 = New System.Windows.Forms.Panel
        Me.PictureBox74 = New System.Windows.Forms.PictureBox
        Me.Panel75 = New System.Windows.Forms.Panel
        Me.PictureBox75 = New System.Windows.Forms.PictureBox
        Me.Panel76 = New System.Windows.Forms.Panel
        Me.PictureBox76 = New System.Windows.Forms.PictureBox
        Me.Panel77 = New System.Windows.Forms.Panel
        Me.PictureBox77 = New System.Windows.Forms.PictureBox
        Me.Panel78 = New System.Windows.Forms.Panel
        Me.PictureBox78 = New System.Windows.Forms.PictureBox
        Me.Panel79 = New System.Windows.Forms.Panel
        Me.PictureBox79 = New System.Windows.Forms.PictureBox
        Me.Panel80 = New System.Windows.Forms.Panel
        Me.PictureBox80 = New System.Windows.Forms.PictureBox
        Me.Panel81 = New System.Windows.Forms.Panel
        Me.PictureBox81 = New System.Windows.Forms.PictureBox
        Me.Panel82 = New System.Windows.Forms.Panel
        Me.PictureBox82 = New System.Windows.Forms.PictureBox
        Me.Panel83 = New System.Windows.Forms.Panel
        Me.PictureBox83 = New System.Windows.Forms.PictureBox
        Me.Panel84 = New System.Windows.Forms.Panel
        Me.PictureBox84 = New System.Windows.Forms.PictureBox
        Me.Panel85 = New System.Windows.Forms.Panel
        Me.PictureBox85 = New System.Windows.Forms.PictureBox
        Me.Panel86 = New System.Windows.Forms.Panel
        Me.PictureBox86 = New System.Windows.Forms.PictureBox
        Me.Panel87 = New System.Windows.Forms.Panel
        Me.PictureBox87 = New System.Windows.Forms.PictureBox
        Me.Panel88 = New System.Windows.Forms.Panel
        Me.PictureBox88 = New System.Windows.Forms.PictureBox
        Me.Panel89 = New System.Windows.Forms.Panel
        Me.PictureBox89 = New System.Windows.Forms.PictureBox
        Me.Panel90 = New System.Windows.Forms.Panel
        Me.PictureBox90 = New System.Windows.Forms.PictureBox
        Me.Panel91 = New System.Windows.Forms.Panel
        Me.PictureBox91 = New System.Windows.Forms.PictureBox
        Me.Panel92 = New System.Windows.Forms.Panel
        Me.PictureBox92 = New System.Windows.Forms.PictureBox
        Me.Panel93 = New System.Windows.Forms.Panel
        Me.PictureBox93 = New System.Windows.Forms.PictureBox
        Me.Panel94 = New System.Windows.Forms.Panel
        Me.PictureBox94 = New System.Windows.Forms.PictureBox
        Me.Panel95 = New System.Windows.Forms.Panel
        Me.PictureBox95 = New System.Windows.Forms.PictureBox
        Me.Panel96 = New System.Windows.Forms.Panel
        Me.PictureBox96 = New System.Windows.Forms.PictureBox
        Me.Panel97 = New System.Windows.Forms.Panel
        Me.PictureBox97 = New System.Windows.Forms.PictureBox
        Me.Panel98 = New System.Windows.Forms.Panel
        Me.PictureBox98 = New System.Windows.Forms.PictureBox
        Me.Panel99 = New System.Windows.Forms.Panel
        Me.PictureBox99 = New System.Windows.Forms.PictureBox
        Me.Panel100 = New System.Windows.Forms.Panel
        Me.PictureBox100 = New System.Windows.Forms.PictureBox
        Me.Panel101 = New System.Windows.Forms.Panel
        Me.PictureBox101 = New System.Windows.Forms.PictureBox
        Me.Panel102 = New System.Windows.Forms.Panel
        Me.PictureBox102 = New System.Windows.Forms.PictureBox
        Me.Panel103 = New System.Windows.Forms.Panel
        Me.PictureBox103 = New System.Windows.Forms.PictureBox
        Me.Panel104 = New System.Windows.Forms.Panel
        Me.PictureBox104 = New System.Windows.Forms.PictureBox
        Me.Panel105 = New System.Windows.Forms.Panel
        Me.PictureBox105 = New System.Windows.Forms.PictureBox
        Me.Panel106 = New System.Windows.Forms.Panel
        Me.PictureBox106 = New System.Windows.Forms.PictureBox
        Me.Panel107 = New System.Windows.Forms.Panel
        Me.PictureBox107 = New System.Windows.Forms.PictureBox
        Me.Panel108 = New System.Windows.Forms.Panel
        Me.PictureBox108 = New System.Windows.Forms.PictureBox
        Me.Panel109 = New System.Windows.Forms.Panel
        Me.PictureBox109 = New System.Windows.Forms.PictureBox
        Me.Panel110 = New System.Windows.Forms.Panel
        Me.PictureBox110 = New System.Windows.Forms.PictureBox
        Me.Panel111 = New System.Windows.Forms.Panel
        Me.PictureBox111 = New System.Windows.Forms.PictureBox
        Me.Panel112 = New System.Windows.Forms.Panel
        Me.PictureBox112 = New System.Windows.Forms.PictureBox
        Me.Panel113 = New System.Windows.Forms.Panel
        Me.PictureBox113 = New System.Windows.Forms.PictureBox
        Me.Panel114 = New System.Windows.Forms.Panel
        Me.PictureBox114 = New System.Windows.Forms.PictureBox
        Me.Panel115 = New System.Windows.Forms.Panel
        Me.PictureBox115 = New System.Windows.Forms.PictureBox
        Me.Panel116 = New System.Windows.Forms.Panel
        Me.PictureBox116 = New System.Windows.Forms.PictureBox
        Me.Panel117 = New System.Windows.Forms.Panel
        Me.PictureBox117 = New System.Windows.Forms.PictureBox
        Me.Panel118 = New System.Windows.Forms.Panel
        Me.PictureBox118 = New System.Windows.Forms.PictureBox
        Me.Panel119 = New System.Windows.Forms.Panel
        Me.PictureBox119 = New System.Windows.Forms.PictureBox
        Me.Panel120 = New System.Windows.Forms.Panel
        Me.PictureBox120 = New System.Windows.Forms.PictureBox
        Me.Panel121 = New System.Windows.Forms.Panel
        Me.PictureBox121 = New System.Windows.Forms.PictureBox
        Me.Panel122 = New System.Windows.Forms.Panel
        Me.PictureBox122 = New System.Windows.Forms.PictureBox
        Me.Panel123 = New System.Windows.Forms.Panel
        Me.PictureBox123 = New System.Windows.Forms.PictureBox
        Me.Panel124 = New System.Windows.Forms.Panel
        Me.PictureBox124 = New System.Windows.Forms.PictureBox
        Me.Panel125 = New System.Windows.Forms.Panel
        Me.PictureBox125 = New System.Windows.Forms.PictureBox
        Me.Panel126 = New System.Windows.Forms.Panel
        Me.PictureBox126 = New System.Windows.Forms.PictureBox
        Me.Panel127 = New System.Windows.Forms.Panel
        Me.PictureBox127 = New System.Windows.Forms.PictureBox
        Me.Panel128 = New System.Windows.Forms.Panel
        Me.PictureBox128 = New System.Windows.Forms.PictureBox
        Me.Panel129 = New System.Windows.Forms.Panel
        Me.PictureBox129 = New System.Windows.Forms.PictureBox
        Me.Panel130 = New System.Windows.Forms.Panel
        Me.PictureBox130 = New System.Windows.Forms.PictureBox
        Me.Panel131 = New System.Windows.Forms.Panel
        Me.PictureBox131 = New System.Windows.Forms.PictureBox
        Me.Panel132 = New System.Windows.Forms.Panel
        Me.PictureBox132 = New System.Windows.Forms.PictureBox
        Me.Panel133 = New System.Windows.Forms.Panel
        Me.PictureBox133 = New System.Windows.Forms.PictureBox
        Me.Panel134 = New System.Windows.Forms.Panel
        Me.PictureBox134 = New System.Windows.Forms.PictureBox
        Me.Panel135 = New System.Windows.Forms.Panel
        Me.PictureBox135 = New System.Windows.Forms.PictureBox
        Me.Panel136 = New System.Windows.Forms.Panel
        Me.PictureBox136 = New System.Windows.Forms.PictureBox
        Me.Panel137 = New System.Windows.Forms.Panel
        Me.PictureBox137 = New System.Windows.Forms.PictureBox
        Me.Panel138 = New System.Windows.Forms.Panel
        Me.PictureBox138 = New System.Windows.Forms.PictureBox
        Me.Panel139 = New System.Windows.Forms.Panel
        Me.PictureBox139 = New System.Windows.Forms.PictureBox
        Me.Panel140 = New System.Windows.Forms.Panel
        Me.PictureBox140 = New System.Windows.Forms.PictureBox
        Me.Panel141 = New System.Windows.Forms.Panel
        Me.PictureBox141 = New System.Windows.Forms.PictureBox
        Me.Panel142 = New System.Windows.Forms.Panel
        Me.PictureBox142 = New System.Windows.Forms.PictureBox
        Me.Panel143 = New System.Windows.Forms.Panel
        Me.PictureBox143 = New System.Windows.Forms.PictureBox
        Me.Panel144 = New System.Windows.Forms.Panel
        Me.PictureBox144 = New System.Windows.Forms.PictureBox
        Me.Panel145 = New System.Windows.Forms.Panel
        Me.PictureBox145 = New System.Windows.Forms.PictureBox
        Me.Panel146 = New System.Windows.Forms.Panel
        Me.PictureBox146 = New System.Windows.Forms.PictureBox
        Me.Panel147 = New System.Windows.Forms.Panel
        Me.PictureBox147 = New System.Windows.Forms.PictureBox
        Me.Panel148 = New System.Windows.Forms.Panel
        Me.PictureBox148 = New System.Windows.Forms.PictureBox
        Me.Panel149 = New System.Windows.Forms.Panel
        Me.PictureBox149 = New System.Windows.Forms.PictureBox
        Me.Panel150 = New System.Windows.Forms.Panel
        Me.PictureBox150 = New System.Windows.Forms.PictureBox
        Me.Panel151 = New System.Windows.Forms.Panel
        Me.PictureBox151 = New System.Windows.Forms.PictureBox
        Me.Panel152 = New System.Windows.Forms.Panel
        Me.PictureBox152 = New System.Windows.Forms.PictureBox
        Me.Panel153 = New System.Windows.Forms.Panel
        Me.PictureBox153 = New System.Windows.Forms.PictureBox
        Me.Panel154 = New System.Windows.Forms.Panel
        Me.PictureBox154 = New System.Windows.Forms.PictureBox
        Me.Panel155 = New System.Windows.Forms.Panel
        Me.PictureBox155 = New System.Windows.Forms.PictureBox
        Me.Panel156 = New System.Windows.Forms.Panel
        Me.PictureBox156 = New System.Windows.Forms.PictureBox
        Me.Panel157 = New System.Windows.Forms.Panel
        Me.PictureBox157 = New System.Windows.Forms.PictureBox
        Me.Panel158 = New System.Windows.Forms.Panel
        Me.PictureBox158 = New System.Windows.Forms.PictureBox
        Me.Panel159 = New System.Windows.Forms.Panel
        Me.PictureBox159 = New System.Windows.Forms.PictureBox
        Me.Panel160 = New System.Windows.Forms.Panel
        Me.PictureBox160 = New System.Windows.Forms.PictureBox
        Me.Panel161 = New System.Windows.Forms.Panel
        Me.PictureBox161 = New System.Windows.Forms.PictureBox
        Me.Panel162 = New System.Windows.Forms.Panel
        Me.PictureBox162 = New System.Windows.Forms.PictureBox
        Me.Panel163 = New System.Windows.Forms.Panel
        Me.PictureBox163 = New System.Windows.Forms.PictureBox
        Me.Panel164 = New System.Windows.Forms.Panel
        Me.PictureBox164 = New System.Windows.Forms.PictureBox
        Me.Panel165 = New System.Windows.Forms.Panel
        Me.PictureBox165 = New System.Windows.Forms.PictureBox
        Me.Panel166 = New System.Windows.Forms.Panel
        Me.PictureBox166 = New System.Windows.Forms.PictureBox
        Me.Panel167 = New System.Windows.Forms.Panel
        Me.PictureBox167 = New System.Windows.Forms.PictureBox
        Me.Panel168 = New System.Windows.Forms.Panel
        Me.PictureBox168 = New System.Windows.Forms.PictureBox
        Me.Panel169 = New System.Windows.Forms.Panel
        Me.PictureBox169 = New System.Windows.Forms.PictureBox
        Me.Panel170 = New System.Windows.Forms.Panel
        Me.PictureBox170 = New System.Windows.Forms.PictureBox
        Me.Panel171 = New System.Windows.Forms.Panel
        Me.PictureBox171 = New System.Windows.Forms.PictureBox
        Me.Panel172 = New System.Windows.Forms.Panel
        Me.PictureBox172 = New System.Windows.Forms.PictureBox
        Me.Panel173 = New System.Windows.Forms.Panel
        Me.PictureBox173 = New System.Windows.Forms.PictureBox
        Me.Panel174 = New System.Windows.Forms.Panel
        Me.PictureBox174 = New System.Windows.Forms.PictureBox
        Me.Panel175 = New System.Windows.Forms.Panel
        Me.PictureBox175 = New System.Windows.Forms.PictureBox
        Me.Panel176 = New System.Windows.Forms.Panel
        Me.PictureBox176 = New System.Windows.Forms.PictureBox
        Me.Panel177 = New System.Windows.Forms.Panel
        Me.PictureBox177 = New System.Windows.Forms.PictureBox
        Me.Panel178 = New System.Windows.Forms.Panel
        Me.PictureBox178 = New System.Windows.Forms.PictureBox
        Me.Panel179 = New System.Windows.Forms.Panel
        Me.PictureBox179 = New System.Windows.Forms.PictureBox
        Me.Panel180 = New System.Windows.Forms.Panel
        Me.PictureBox180 = New System.Windows.Forms.PictureBox
        Me.Panel181 = New System.Windows.Forms.Panel
        Me.PictureBox181 = New System.Windows.Forms.PictureBox
        Me.Panel182 = New System.Windows.Forms.Panel
        Me.PictureBox182 = New System.Windows.Forms.PictureBox
        Me.Panel183 = New System.Windows.Forms.Panel
        Me.PictureBox183 = New System.Windows.Forms.PictureBox
        Me.Panel184 = New System.Windows.Forms.Panel
        Me.PictureBox184 = New System.Windows.Forms.PictureBox
        Me.Panel185 = New System.Windows.Forms.Panel
        Me.PictureBox185 = New System.Windows.Forms.PictureBox
        Me.Panel186 = New System.Windows.Forms.Panel
        Me.PictureBox186 = New System.Windows.Forms.PictureBox
        Me.Panel187 = New System.Windows.Forms.Panel
        Me.PictureBox187 = New System.Windows.Forms.PictureBox
        Me.Panel188 = New System.Windows.Forms.Panel
        Me.PictureBox188 = New System.Windows.Forms.PictureBox
        Me.Panel189 = New System.Windows.Forms.Panel
        Me.PictureBox189 = New System.Windows.Forms.PictureBox
        Me.Panel190 = New System.Windows.Forms.Panel
        Me.PictureBox190 = New System.Windows.Forms.PictureBox
        Me.Panel191 = New System.Windows.Forms.Panel
        Me.PictureBox191 = New System.Windows.Forms.PictureBox
        Me.Panel192 = New System.Windows.Forms.Panel
        Me.PictureBox192 = New System.Windows.Forms.PictureBox
        Me.Panel193 = New System.Windows.Forms.Panel
        Me.PictureBox193 = New System.Windows.Forms.PictureBox
        Me.Panel194 = New System.Windows.Forms.Panel
        Me.PictureBox194 = New System.Windows.Forms.PictureBox
        Me.Panel195 = New System.Windows.Forms.Panel
        Me.PictureBox195 = New System.Windows.Forms.PictureBox
        Me.Panel196 = New System.Windows.Forms.Panel
        Me.PictureBox196 = New System.Windows.Forms.PictureBox
        Me.Panel197 = New System.Windows.Forms.Panel
        Me.PictureBox197 = New System.Windows.Forms.PictureBox
        Me.Panel198 = New System.Windows.Forms.Panel
        Me.PictureBox198 = New System.Windows.Forms.PictureBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.Panel199 = New System.Windows.Forms.Panel
        Me.PictureBox199 = New System.Windows.Forms.PictureBox
        Me.Panel200 = New System.Windows.Forms.Panel
        Me.PictureBox200 = New System.Windows.Forms.PictureBox
        Me.Panel201 = New System.Windows.Forms.Panel
        Me.PictureBox201 = New System.Windows.Forms.PictureBox
        Me.Panel202 = New System.Windows.Forms.Panel
        Me.PictureBox202 = New System.Windows.Forms.PictureBox
        Me.Panel203 = New System.Windows.Forms.Panel
        Me.PictureBox203 = New System.Windows.Forms.PictureBox
        Me.Panel204 = New System.Windows.Forms.Panel
        Me.PictureBox204 = New System.Windows.Forms.PictureBox
        Me.Panel205 = New System.Windows.Forms.Panel
        Me.PictureBox205 = New System.Windows.Forms.PictureBox
        Me.Panel206 = New System.Windows.Forms.Panel
        Me.PictureBox206 = New System.Windows.Forms.PictureBox
        Me.Panel207 = New System.Windows.Forms.Panel
        Me.PictureBox207 = New System.Windows.Forms.PictureBox
        Me.Panel208 = New System.Windows.Forms.Panel
        Me.PictureBox208 = New System.Windows.Forms.PictureBox
        Me.Panel209 = New System.Windows.Forms.Panel
        Me.PictureBox209 = New System.Windows.Forms.PictureBox
        Me.Panel210 = New System.Windows.Forms.Panel
        Me.PictureBox210 = New System.Windows.Forms.PictureBox
        Me.Panel211 = New System.Windows.Forms.Panel
        Me.PictureBox211 = New System.Windows.Forms.PictureBox
        Me.Panel212 = New System.Windows.Forms.Panel
        Me.PictureBox212 = New System.Windows.Forms.PictureBox
        Me.Panel213 = New System.Windows.Forms.Panel
        Me.PictureBox213 = New System.Windows.Forms.PictureBox
        Me.Panel214 = New System.Windows.Forms.Panel
        Me.PictureBox214 = New System.Windows.Forms.PictureBox
        Me.Panel215 = New System.Windows.Forms.Panel
        Me.PictureBox215 = New System.Windows.Forms.PictureBox
        Me.Panel216 = New System.Windows.Forms.Panel
        Me.PictureBox216 = New System.Windows.Forms.PictureBox
        Me.Panel217 = New System.Windows.Forms.Panel
        Me.PictureBox217 = New System.Windows.Forms.PictureBox
        Me.Panel218 = New System.Windows.Forms.Panel
        Me.PictureBox218 = New System.Windows.Forms.PictureBox
        Me.Panel219 = New System.Windows.Forms.Panel
        Me.PictureBox219 = New System.Windows.Forms.PictureBox
        Me.Panel220 = New System.Windows.Forms.Panel
        Me.PictureBox220 = New System.Windows.Forms.PictureBox
        Me.Panel221 = New System.Windows.Forms.Panel
        Me.PictureBox221 = New System.Windows.Forms.PictureBox
        Me.Panel222 = New System.Windows.Forms.Panel
        Me.PictureBox222 = New System.Windows.Forms.PictureBox
        Me.Panel223 = New System.Windows.Forms.Panel
        Me.PictureBox223 = New System.Windows.Forms.PictureBox
        Me.Panel224 = New System.Windows.Forms.Panel
        Me.PictureBox224 = New System.Windows.Forms.PictureBox
        Me.Panel225 = New System.Windows.Forms.Panel
        Me.PictureBox225 = New System.Windows.Forms.PictureBox
        Me.Panel226 = New System.Windows.Forms.Panel
        Me.PictureBox226 = New System.Windows.Forms.PictureBox
        Me.Panel227 = New System.Windows.Forms.Panel
        Me.PictureBox227 = New System.Windows.Forms.PictureBox
        Me.Panel228 = New System.Windows.Forms.Panel
        Me.PictureBox228 = New System.Windows.Forms.PictureBox
        Me.Panel229 = New System.Windows.Forms.Panel
        Me.PictureBox229 = New System.Windows.Forms.PictureBox
        Me.Panel230 = New System.Windows.Forms.Panel
        Me.PictureBox230 = New System.Windows.Forms.PictureBox
        Me.Panel231 = New System.Windows.Forms.Panel
        Me.PictureBox231 = New System.Windows.Forms.PictureBox
        Me.Panel232 = New System.Windows.Forms.Panel
        Me.PictureBox232 = New System.Windows.Forms.PictureBox
        Me.Panel233 = New System.Windows.Forms.Panel
        Me.PictureBox233 = New System.Windows.Forms.PictureBox
        Me.Panel234 = New System.Windows.Forms.Panel
        Me.PictureBox234 = New System.Windows.Forms.PictureBox
        Me.ContextMenu1 = New System.Windows.Forms.ContextMenu
        Me.MenuItem1 = New System.Windows.Forms.MenuItem
        Me.Panel1000 = New System.Windows.Forms.Panel
        Me.btnCancel = New System.Windows.Forms.Button
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.Panel6.SuspendLayout()
        Me.Panel7.SuspendLayout()
        Me.Panel8.SuspendLayout()
        Me.Panel9.SuspendLayout()
        Me.Panel10.SuspendLayout()
        Me.Panel11.SuspendLayout()
        Me.Panel12.SuspendLayout()
        Me.Panel13.SuspendLayout()
        Me.Panel14.SuspendLayout()
        Me.Panel15.SuspendLayout()
        Me.Panel16.SuspendLayout()
        Me.Panel17.SuspendLayout()
        Me.Panel18.SuspendLayout()
        Me.Panel19.SuspendLayout()
        Me.Panel20.SuspendLayout()
        Me.Panel21.SuspendLayout()
        Me.Panel22.SuspendLayout()
        Me.Panel23.SuspendLayout()
        Me.Panel24.SuspendLayout()
        Me.Panel25.SuspendLayout()
        Me.Panel26.SuspendLayout()
        Me.Panel27.SuspendLayout()
        Me.Panel28.SuspendLayout()
        Me.Panel29.SuspendLayout()
        Me.Panel30.SuspendLayout()
        Me.Panel31.SuspendLayout()
        Me.Panel32.SuspendLayout()
        Me.Panel33.SuspendLayout()
        Me.Panel34.SuspendLayout()
        Me.Panel35.SuspendLayout()
        Me.Panel36.SuspendLayout()
        Me.Panel37.SuspendLayout()
        Me.Panel38.SuspendLayout()
        Me.Panel39.SuspendLayout()
        Me.Panel40.SuspendLayout()
        Me.Panel41.SuspendLayout()
        Me.Panel42.SuspendLayout()
        Me.Panel43.SuspendLayout()
        Me.Panel44.SuspendLayout()
        Me.Panel45.SuspendLayout()
        Me.Panel46.SuspendLayout()
        Me.Panel47.SuspendLayout()
        Me.Panel48.SuspendLayout()
        Me.Panel49.SuspendLayout()
        Me.Panel50.SuspendLayout()
        Me.Panel51.SuspendLayout()
        Me.Panel52.SuspendLayout()
        Me.Panel53.SuspendLayout()
        Me.Panel54.SuspendLayout()
        Me.Panel55.SuspendLayout()
        Me.Panel56.SuspendLayout()
        Me.Panel57.SuspendLayout()
        Me.Panel58.SuspendLayout()
        Me.Panel59.SuspendLayout()
        Me.Panel60.SuspendLayout()
        Me.Panel61.SuspendLayout()
        Me.Panel62.SuspendLayout()
        Me.Panel63.SuspendLayout()
        Me.Panel64.SuspendLayout()
        Me.Panel65.SuspendLayout()
        Me.Panel66.SuspendLayout()
        Me.Panel67.SuspendLayout()
        Me.Panel68.SuspendLayout()
        Me.Panel69.SuspendLayout()
        Me.Panel70.SuspendLayout()
        Me.Panel71.SuspendLayout()
        Me.Panel72.SuspendLayout()
        Me.Panel73.SuspendLayout()
        Me.Panel74.SuspendLayout()
        Me.Panel75.SuspendLayout()
        Me.Panel76.SuspendLayout()
        Me.Panel77.SuspendLayout()
        Me.Panel78.SuspendLayout()
        Me.Panel79.SuspendLayout()
        Me.Panel80.SuspendLayout()
        Me.Panel81.SuspendLayout()
        Me.Panel82.SuspendLayout()
        Me.Panel83.SuspendLayout()
        Me.Panel84.SuspendLayout()
        Me.Panel85.SuspendLayout()
        Me.Panel86.SuspendLayout()
        Me.Panel87.SuspendLayout()
        Me.Panel88.SuspendLayout()
        Me.Panel89.SuspendLayout()
        Me.Panel90.SuspendLayout()
        Me.Panel91.SuspendLayout()
        Me.Panel92.SuspendLayout()
        Me.Panel93.SuspendLayout()
        Me.Panel94.SuspendLayout()
        Me.Panel95.SuspendLayout()
        Me.Panel96.SuspendLayout()
        Me.Panel97.SuspendLayout()
        Me.Panel98.SuspendLayout()
        Me.Panel99.SuspendLayout()
        Me.Panel100.SuspendLayout()
        Me.Panel101.SuspendLayout()
        Me.Panel102.SuspendLayout()
        Me.Panel103.SuspendLayout()
        Me.Panel104.SuspendLayout()
        Me.Panel105.SuspendLayout()
        Me.Panel106.SuspendLayout()
        Me.Panel107.SuspendLayout()
        Me.Panel108.SuspendLayout()
        Me.Panel109.SuspendLayout()
        Me.Panel110.SuspendLayout()
        Me.Panel111.SuspendLayout()
        Me.Panel112.SuspendLayout()
        Me.Panel113.SuspendLayout()
        Me.Panel114.SuspendLayout()
        Me.Panel115.SuspendLayout()
        Me.Panel116.SuspendLayout()
        Me.Panel117.SuspendLayout()
        Me.Panel118.SuspendLayout()
        Me.Panel119.SuspendLayout()
        Me.Panel120.SuspendLayout()
        Me.Panel121.SuspendLayout()
        Me.Panel122.SuspendLayout()
        Me.Panel123.SuspendLayout()
        Me.Panel124.SuspendLayout()
        Me.Panel125.SuspendLayout()
        Me.Panel126.SuspendLayout()
        Me.Panel127.SuspendLayout()
        Me.Panel128.SuspendLayout()
        Me.Panel129.SuspendLayout()
        Me.Panel130.SuspendLayout()
        Me.Panel131.SuspendLayout()
        Me.Panel132.SuspendLayout()
        Me.Panel133.SuspendLayout()
        Me.Panel134.SuspendLayout()
        Me.Panel135.SuspendLayout()
        Me.Panel136.SuspendLayout()
        Me.Panel137.SuspendLayout()
        Me.Panel138.SuspendLayout()
        Me.Panel139.SuspendLayout()
        Me.Panel140.SuspendLayout()
        Me.Panel141.SuspendLayout()
        Me.Panel142.SuspendLayout()
        Me.Panel143.SuspendLayout()
        Me.Panel144.SuspendLayout()
        Me.Panel145.SuspendLayout()
        Me.Panel146.SuspendLayout()
        Me.Panel147.SuspendLayout()
        Me.Panel148.SuspendLayout()
        Me.Panel149.SuspendLayout()
        Me.Panel150.SuspendLayout()
        Me.Panel151.SuspendLayout()
        Me.Panel152.SuspendLayout()
        Me.Panel153.SuspendLayout()
        Me.Panel154.SuspendLayout()
        Me.Panel155.SuspendLayout()
        Me.Panel156.SuspendLayout()
        Me.Panel157.SuspendLayout()
        Me.Panel158.SuspendLayout()
        Me.Panel159.SuspendLayout()
        Me.Panel160.SuspendLayout()
        Me.Panel161.SuspendLayout()
        Me.Panel162.SuspendLayout()
        Me.Panel163.SuspendLayout()
        Me.Panel164.SuspendLayout()
        Me.Panel165.SuspendLayout()
        Me.Panel166.SuspendLayout()
        Me.Panel167.SuspendLayout()
        Me.Panel168.SuspendLayout()
        Me.Panel169.SuspendLayout()
        Me.Panel170.SuspendLayout()
        Me.Panel171.SuspendLayout()
        Me.Panel172.SuspendLayout()
        Me.Panel173.SuspendLayout()
        Me.Panel174.SuspendLayout()
        Me.Panel175.SuspendLayout()
        Me.Panel176.SuspendLayout()
        Me.Panel177.SuspendLayout()
        Me.Panel178.SuspendLayout()
        Me.Panel179.SuspendLayout()
        Me.Panel180.SuspendLayout()
        Me.Panel181.SuspendLayout()
        Me.Panel182.SuspendLayout()
        Me.Panel183.SuspendLayout()
        Me.Panel184.SuspendLayout()
        Me.Panel185.SuspendLayout()
        Me.Panel186.SuspendLayout()
        Me.Panel187.SuspendLayout()
        Me.Panel188.SuspendLayout()
        Me.Panel189.SuspendLayout()
        Me.Panel190.SuspendLayout()
        Me.Panel191.SuspendLayout()
        Me.Panel192.SuspendLayout()
        Me.Panel193.SuspendLayout()
        Me.Panel194.SuspendLayout()
        Me.Panel195.SuspendLayout()
        Me.Panel196.SuspendLayout()
        Me.Panel197.SuspendLayout()
        Me.Panel198.SuspendLayout()
        Me.Panel199.SuspendLayout()
        Me.Panel200.SuspendLayout()
        Me.Panel201.SuspendLayout()
        Me.Panel202.SuspendLayout()
        Me.Panel203.SuspendLayout()
        Me.Panel204.SuspendLayout()
        Me.Panel205.SuspendLayout()
        Me.Panel206.SuspendLayout()
        Me.Panel207.SuspendLayout()
        Me.Panel208.SuspendLayout()
        Me.Panel209.SuspendLayout()
        Me.Panel210.SuspendLayout()
        Me.Panel211.SuspendLayout()
        Me.Panel212.SuspendLayout()
        Me.Panel213.SuspendLayout()
        Me.Panel214.SuspendLayout()
        Me.Panel215.SuspendLayout()
        Me.Panel216.SuspendLayout()
        Me.Panel217.SuspendLayout()
        Me.Panel218.SuspendLayout()
        Me.Panel219.SuspendLayout()
        Me.Panel220.SuspendLayout()
        Me.Panel221.SuspendLayout()
        Me.Panel222.SuspendLayout()
        Me.Panel223.SuspendLayout()
        Me.Panel224.SuspendLayout()
        Me.Panel225.SuspendLayout()
        Me.Panel226.SuspendLayout()
        Me.Panel227.SuspendLayout()
        Me.Panel228.SuspendLayout()
        Me.Panel229.SuspendLayout()
        Me.Panel230.SuspendLayout()
        Me.Panel231.SuspendLayout()
        Me.Panel232.SuspendLayout()
        Me.Panel233.SuspendLayout()
        Me.Panel234.SuspendLayout()
        Me.Panel1000.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Transparent
        Me.Panel1.Controls.Add(Me.PictureBox1)
        Me.Panel1.Location = New System.Drawing.Point(12, 40)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(20, 20)
        Me.Panel1.TabIndex = 622
        '
        'PictureBox1
        '
        Me.PictureBox1.Location = New System.Drawing.Point(2, 2)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox1.TabIndex = 182
        Me.PictureBox1.TabStop = False
        Me.PictureBox1.Tag = "000"
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.Transparent
        Me.Panel2.Controls.Add(Me.PictureBox2)
        Me.Panel2.Location = New System.Drawing.Point(40, 40)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(20, 20)
        Me.Panel2.TabIndex = 623
        '
        'PictureBox2
        '
        Me.PictureBox2.Location = New System.Drawing.Point(2, 2)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox2.TabIndex = 182
        Me.PictureBox2.TabStop = False
        Me.PictureBox2.Tag = "000"
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.Transparent
        Me.Panel3.Controls.Add(Me.PictureBox3)
        Me.Panel3.Location = New System.Drawing.Point(68, 40)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(20, 20)
        Me.Panel3.TabIndex = 625
        '
        'PictureBox3
        '
        Me.PictureBox3.Location = New System.Drawing.Point(2, 2)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox3.TabIndex = 182
        Me.PictureBox3.TabStop = False
        Me.PictureBox3.Tag = "000"
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.Transparent
        Me.Panel4.Controls.Add(Me.PictureBox4)
        Me.Panel4.Location = New System.Drawing.Point(96, 40)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(20, 20)
        Me.Panel4.TabIndex = 624
        '
        'PictureBox4
        '
        Me.PictureBox4.Location = New System.Drawing.Point(2, 2)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox4.TabIndex = 182
        Me.PictureBox4.TabStop = False
        Me.PictureBox4.Tag = "000"
        '
        'Panel5
        '
        Me.Panel5.BackColor = System.Drawing.Color.Transparent
        Me.Panel5.Controls.Add(Me.PictureBox5)
        Me.Panel5.Location = New System.Drawing.Point(124, 40)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(20, 20)
        Me.Panel5.TabIndex = 626
        '
        'PictureBox5
        '
        Me.PictureBox5.Location = New System.Drawing.Point(2, 2)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox5.TabIndex = 182
        Me.PictureBox5.TabStop = False
        Me.PictureBox5.Tag = "000"
        '
        'Panel6
        '
        Me.Panel6.BackColor = System.Drawing.Color.Transparent
        Me.Panel6.Controls.Add(Me.PictureBox6)
        Me.Panel6.Location = New System.Drawing.Point(152, 40)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(20, 20)
        Me.Panel6.TabIndex = 627
        '
        'PictureBox6
        '
        Me.PictureBox6.Location = New System.Drawing.Point(2, 2)
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox6.TabIndex = 182
        Me.PictureBox6.TabStop = False
        Me.PictureBox6.Tag = "000"
        '
        'Panel7
        '
        Me.Panel7.BackColor = System.Drawing.Color.Transparent
        Me.Panel7.Controls.Add(Me.PictureBox7)
        Me.Panel7.Location = New System.Drawing.Point(180, 40)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(20, 20)
        Me.Panel7.TabIndex = 628
        '
        'PictureBox7
        '
        Me.PictureBox7.Location = New System.Drawing.Point(2, 2)
        Me.PictureBox7.Name = "PictureBox7"
        Me.PictureBox7.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox7.TabIndex = 182
        Me.PictureBox7.TabStop = False
        Me.PictureBox7.Tag = "000"
        '
        'Panel8
        '
        Me.Panel8.BackColor = System.Drawing.Color.Transparent
        Me.Panel8.Controls.Add(Me.PictureBox8)
        Me.Panel8.Location = New System.Drawing.Point(208, 40)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(20, 20)
        Me.Panel8.TabIndex = 629
        '
        'PictureBox8
        '
        Me.PictureBox8.Location = New System.Drawing.Point(2, 2)
        Me.PictureBox8.Name = "PictureBox8"
        Me.PictureBox8.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox8.TabIndex = 182
        Me.PictureBox8.TabStop = False
        Me.PictureBox8.Tag = "000"
        '
        'Panel9
        '
        Me.Panel9.BackColor = System.Drawing.Color.Transparent
        Me.Panel9.Controls.Add(Me.PictureBox9)
        Me.Panel9.Location = New System.Drawing.Point(236, 40)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(20, 20)
        Me.Panel9.TabIndex = 630
        '
        'PictureBox9
        '
        Me.PictureBox9.Location = New System.Drawing.Point(2, 2)
        Me.PictureBox9.Name = "PictureBox9"
        Me.PictureBox9.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox9.TabIndex = 182
        Me.PictureBox9.TabStop = False
        Me.PictureBox9.Tag = "000"
        '
        'Panel10
        '
        Me.Panel10.BackColor = System.Drawing.Color.Transparent
        Me.Panel10.Controls.Add(Me.PictureBox10)
        Me.Panel10.Location = New System.Drawing.Point(264, 40)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New System.Drawing.Size(20, 20)
        Me.Panel10.TabIndex = 631
        '
        'PictureBox10
        '
        Me.PictureBox10.Location = New System.Drawing.Point(2, 2)
        Me.PictureBox10.Name = "PictureBox10"
        Me.PictureBox10.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox10.TabIndex = 182
        Me.PictureBox10.TabStop = False
        Me.PictureBox10.Tag = "000"
        '
        'Panel11
        '
        Me.Panel11.BackColor = System.Drawing.Color.Transparent
        Me.Panel11.Controls.Add(Me.PictureBox11)
        Me.Panel11.Location = New System.Drawing.Point(292, 40)
        Me.Panel11.Name = "Panel11"
        Me.Panel11.Size = New System.Drawing.Size(20, 20)
        Me.Panel11.TabIndex = 632
        '
        'PictureBox11
        '
        Me.PictureBox11.Location = New System.Drawing.Point(2, 2)
        Me.PictureBox11.Name = "PictureBox11"
        Me.PictureBox11.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox11.TabIndex = 182
        Me.PictureBox11.TabStop = False
        Me.PictureBox11.Tag = "000"
        '
        'Panel12
        '
        Me.Panel12.BackColor = System.Drawing.Color.Transparent
        Me.Panel12.Controls.Add(Me.PictureBox12)
        Me.Panel12.Location = New System.Drawing.Point(320, 40)
        Me.Panel12.Name = "Panel12"
        Me.Panel12.Size = New System.Drawing.Size(20, 20)
        Me.Panel12.TabIndex = 633
        '
        'PictureBox12
        '
        Me.PictureBox12.Location = New System.Drawing.Point(2, 2)
        Me.PictureBox12.Name = "PictureBox12"
        Me.PictureBox12.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox12.TabIndex = 182
        Me.PictureBox12.TabStop = False
        Me.PictureBox12.Tag = "000"
        '
        'Panel13
        '
        Me.Panel13.BackColor = System.Drawing.Color.Transparent
        Me.Panel13.Controls.Add(Me.PictureBox13)
        Me.Panel13.Location = New System.Drawing.Point(348, 40)
        Me.Panel13.Name = "Panel13"
        Me.Panel13.Size = New System.Drawing.Size(20, 20)
        Me.Panel13.TabIndex = 634
        '
        'PictureBox13
        '
        Me.PictureBox13.Location = New System.Drawing.Point(2, 2)
        Me.PictureBox13.Name = "PictureBox13"
        Me.PictureBox13.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox13.TabIndex = 182
        Me.PictureBox13.TabStop = False
        Me.PictureBox13.Tag = "000"
        '
        'Panel14
        '
        Me.Panel14.BackColor = System.Drawing.Color.Transparent
        Me.Panel14.Controls.Add(Me.PictureBox14)
        Me.Panel14.Location = New System.Drawing.Point(376, 40)
        Me.Panel14.Name = "Panel14"
        Me.Panel14.Size = New System.Drawing.Size(20, 20)
        Me.Panel14.TabIndex = 635
        '
        'PictureBox14
        '
        Me.PictureBox14.Location = New System.Drawing.Point(2, 2)
        Me.PictureBox14.Name = "PictureBox14"
        Me.PictureBox14.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox14.TabIndex = 182
        Me.PictureBox14.TabStop = False
        Me.PictureBox14.Tag = "000"
        '
        'Panel15
        '
        Me.Panel15.BackColor = System.Drawing.Color.Transparent
        Me.Panel15.Controls.Add(Me.PictureBox15)
        Me.Panel15.Location = New System.Drawing.Point(404, 40)
        Me.Panel15.Name = "Panel15"
        Me.Panel15.Size = New System.Drawing.Size(20, 20)
        Me.Panel15.TabIndex = 636
        '
        'PictureBox15
        '
        Me.PictureBox15.Location = New System.Drawing.Point(2, 2)
        Me.PictureBox15.Name = "PictureBox15"
        Me.PictureBox15.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox15.TabIndex = 182
        Me.PictureBox15.TabStop = False
        Me.PictureBox15.Tag = "000"
        '
        'Panel16
        '
        Me.Panel16.BackColor = System.Drawing.Color.Transparent
        Me.Panel16.Controls.Add(Me.PictureBox16)
        Me.Panel16.Location = New System.Drawing.Point(432, 40)
        Me.Panel16.Name = "Panel16"
        Me.Panel16.Size = New System.Drawing.Size(20, 20)
        Me.Panel16.TabIndex = 637
        '
        'PictureBox16
        '
        Me.PictureBox16.Location = New System.Drawing.Point(2, 2)
        Me.PictureBox16.Name = "PictureBox16"
        Me.PictureBox16.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox16.TabIndex = 182
        Me.PictureBox16.TabStop = False
        Me.PictureBox16.Tag = "000"
        '
        'Panel17
        '
        Me.Panel17.BackColor = System.Drawing.Color.Transparent
        Me.Panel17.Controls.Add(Me.PictureBox17)
        Me.Panel17.Location = New System.Drawing.Point(460, 40)
        Me.Panel17.Name = "Panel17"
        Me.Panel17.Size = New System.Drawing.Size(20, 20)
        Me.Panel17.TabIndex = 638
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
        InitializeComponentPart6()
    End Sub
#End Region

End Class
