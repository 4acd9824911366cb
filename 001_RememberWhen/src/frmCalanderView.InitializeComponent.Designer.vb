Partial Public Class frmCalanderView
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.grpJanuary = New System.Windows.Forms.GroupBox
        Me.Label2 = New RememberWhen.MyLabel
        Me.Label3 = New RememberWhen.MyLabel
        Me.Label4 = New RememberWhen.MyLabel
        Me.Label5 = New RememberWhen.MyLabel
        Me.Label6 = New RememberWhen.MyLabel
        Me.Label7 = New RememberWhen.MyLabel
        Me.Label8 = New RememberWhen.MyLabel
        Me.Label37 = New RememberWhen.MyLabel
        Me.Label38 = New RememberWhen.MyLabel
        Me.Label39 = New RememberWhen.MyLabel
        Me.Label40 = New RememberWhen.MyLabel
        Me.Label41 = New RememberWhen.MyLabel
        Me.Label42 = New RememberWhen.MyLabel
        Me.Label43 = New RememberWhen.MyLabel
        Me.Label30 = New RememberWhen.MyLabel
        Me.Label31 = New RememberWhen.MyLabel
        Me.Label32 = New RememberWhen.MyLabel
        Me.Label33 = New RememberWhen.MyLabel
        Me.Label34 = New RememberWhen.MyLabel
        Me.Label35 = New RememberWhen.MyLabel
        Me.Label36 = New RememberWhen.MyLabel
        Me.Label16 = New RememberWhen.MyLabel
        Me.Label17 = New RememberWhen.MyLabel
        Me.Label18 = New RememberWhen.MyLabel
        Me.Label19 = New RememberWhen.MyLabel
        Me.Label20 = New RememberWhen.MyLabel
        Me.Label21 = New RememberWhen.MyLabel
        Me.Label22 = New RememberWhen.MyLabel
        Me.Label23 = New RememberWhen.MyLabel
        Me.Label24 = New RememberWhen.MyLabel
        Me.Label25 = New RememberWhen.MyLabel
        Me.Label26 = New RememberWhen.MyLabel
        Me.Label27 = New RememberWhen.MyLabel
        Me.Label28 = New RememberWhen.MyLabel
        Me.Label29 = New RememberWhen.MyLabel
        Me.Label9 = New RememberWhen.MyLabel
        Me.Label10 = New RememberWhen.MyLabel
        Me.Label11 = New RememberWhen.MyLabel
        Me.Label12 = New RememberWhen.MyLabel
        Me.Label13 = New RememberWhen.MyLabel
        Me.Label14 = New RememberWhen.MyLabel
        Me.Label15 = New RememberWhen.MyLabel
        Me.Label0107 = New RememberWhen.MyLabel
        Me.Label0106 = New RememberWhen.MyLabel
        Me.Label0105 = New RememberWhen.MyLabel
        Me.Label0104 = New RememberWhen.MyLabel
        Me.Label0103 = New RememberWhen.MyLabel
        Me.Label0102 = New RememberWhen.MyLabel
        Me.Label0101 = New RememberWhen.MyLabel
        Me.Panel8 = New System.Windows.Forms.Panel
        Me.lblTextThree = New System.Windows.Forms.Label
        Me.lblTextTwo = New System.Windows.Forms.Label
        Me.lblTextOne = New System.Windows.Forms.Label
        Me.lblTextZero = New System.Windows.Forms.Label
        Me.Label582 = New System.Windows.Forms.Label
        Me.lblThree = New RememberWhen.MyLabel
        Me.lblTwo = New RememberWhen.MyLabel
        Me.lblOne = New RememberWhen.MyLabel
        Me.lblZero = New RememberWhen.MyLabel
        Me.nudYear = New System.Windows.Forms.NumericUpDown
        Me.btnCancel = New System.Windows.Forms.Button
        Me.grpFebruary = New System.Windows.Forms.GroupBox
        Me.Label1 = New RememberWhen.MyLabel
        Me.Label44 = New RememberWhen.MyLabel
        Me.Label45 = New RememberWhen.MyLabel
        Me.Label46 = New RememberWhen.MyLabel
        Me.Label47 = New RememberWhen.MyLabel
        Me.Label48 = New RememberWhen.MyLabel
        Me.Label49 = New RememberWhen.MyLabel
        Me.Label50 = New RememberWhen.MyLabel
        Me.Label51 = New RememberWhen.MyLabel
        Me.Label52 = New RememberWhen.MyLabel
        Me.Label53 = New RememberWhen.MyLabel
        Me.Label54 = New RememberWhen.MyLabel
        Me.Label55 = New RememberWhen.MyLabel
        Me.Label56 = New RememberWhen.MyLabel
        Me.Label57 = New RememberWhen.MyLabel
        Me.Label58 = New RememberWhen.MyLabel
        Me.Label59 = New RememberWhen.MyLabel
        Me.Label60 = New RememberWhen.MyLabel
        Me.Label61 = New RememberWhen.MyLabel
        Me.Label62 = New RememberWhen.MyLabel
        Me.Label63 = New RememberWhen.MyLabel
        Me.Label64 = New RememberWhen.MyLabel
        Me.Label65 = New RememberWhen.MyLabel
        Me.Label66 = New RememberWhen.MyLabel
        Me.Label67 = New RememberWhen.MyLabel
        Me.Label68 = New RememberWhen.MyLabel
        Me.Label69 = New RememberWhen.MyLabel
        Me.Label70 = New RememberWhen.MyLabel
        Me.Label71 = New RememberWhen.MyLabel
        Me.Label72 = New RememberWhen.MyLabel
        Me.Label73 = New RememberWhen.MyLabel
        Me.Label74 = New RememberWhen.MyLabel
        Me.Label75 = New RememberWhen.MyLabel
        Me.Label76 = New RememberWhen.MyLabel
        Me.Label77 = New RememberWhen.MyLabel
        Me.Label78 = New RememberWhen.MyLabel
        Me.Label79 = New RememberWhen.MyLabel
        Me.Label80 = New RememberWhen.MyLabel
        Me.Label81 = New RememberWhen.MyLabel
        Me.Label82 = New RememberWhen.MyLabel
        Me.Label83 = New RememberWhen.MyLabel
        Me.Label84 = New RememberWhen.MyLabel
        Me.Label85 = New RememberWhen.MyLabel
        Me.Label86 = New RememberWhen.MyLabel
        Me.Label87 = New RememberWhen.MyLabel
        Me.Label88 = New RememberWhen.MyLabel
        Me.Label89 = New RememberWhen.MyLabel
        Me.Label90 = New RememberWhen.MyLabel
        Me.Label91 = New RememberWhen.MyLabel
        Me.grpApril = New System.Windows.Forms.GroupBox
        Me.Label92 = New RememberWhen.MyLabel
        Me.Label93 = New RememberWhen.MyLabel
        Me.Label94 = New RememberWhen.MyLabel
        Me.Label95 = New RememberWhen.MyLabel
        Me.Label96 = New RememberWhen.MyLabel
        Me.Label97 = New RememberWhen.MyLabel
        Me.Label98 = New RememberWhen.MyLabel
        Me.Label99 = New RememberWhen.MyLabel
        Me.Label100 = New RememberWhen.MyLabel
        Me.Label101 = New RememberWhen.MyLabel
        Me.Label102 = New RememberWhen.MyLabel
        Me.Label103 = New RememberWhen.MyLabel
        Me.Label104 = New RememberWhen.MyLabel
        Me.Label105 = New RememberWhen.MyLabel
        Me.Label106 = New RememberWhen.MyLabel
        Me.Label107 = New RememberWhen.MyLabel
        Me.Label108 = New RememberWhen.MyLabel
        Me.Label109 = New RememberWhen.MyLabel
        Me.Label110 = New RememberWhen.MyLabel
        Me.Label111 = New RememberWhen.MyLabel
        Me.Label112 = New RememberWhen.MyLabel
        Me.Label113 = New RememberWhen.MyLabel
        Me.Label114 = New RememberWhen.MyLabel
        Me.Label115 = New RememberWhen.MyLabel
        Me.Label116 = New RememberWhen.MyLabel
        Me.Label117 = New RememberWhen.MyLabel
        Me.Label118 = New RememberWhen.MyLabel
        Me.Label119 = New RememberWhen.MyLabel
        Me.Label120 = New RememberWhen.MyLabel
        Me.Label121 = New RememberWhen.MyLabel
        Me.Label122 = New RememberWhen.MyLabel
        Me.Label123 = New RememberWhen.MyLabel
        Me.Label124 = New RememberWhen.MyLabel
        Me.Label125 = New RememberWhen.MyLabel
        Me.Label126 = New RememberWhen.MyLabel
        Me.Label127 = New RememberWhen.MyLabel
        Me.Label128 = New RememberWhen.MyLabel
        Me.Label129 = New RememberWhen.MyLabel
        Me.Label130 = New RememberWhen.MyLabel
        Me.Label131 = New RememberWhen.MyLabel
        Me.Label132 = New RememberWhen.MyLabel
        Me.Label133 = New RememberWhen.MyLabel
        Me.Label134 = New RememberWhen.MyLabel
        Me.Label135 = New RememberWhen.MyLabel
        Me.Label136 = New RememberWhen.MyLabel
        Me.Label137 = New RememberWhen.MyLabel
        Me.Label138 = New RememberWhen.MyLabel
        Me.Label139 = New RememberWhen.MyLabel
        Me.Label140 = New RememberWhen.MyLabel
        Me.grpMarch = New System.Windows.Forms.GroupBox
        Me.Label141 = New RememberWhen.MyLabel
        Me.Label142 = New RememberWhen.MyLabel
        Me.Label143 = New RememberWhen.MyLabel
        Me.Label144 = New RememberWhen.MyLabel
        Me.Label145 = New RememberWhen.MyLabel
        Me.Label146 = New RememberWhen.MyLabel
        Me.Label147 = New RememberWhen.MyLabel
        Me.Label148 = New RememberWhen.MyLabel
        Me.Label149 = New RememberWhen.MyLabel
        Me.Label150 = New RememberWhen.MyLabel
        Me.Label151 = New RememberWhen.MyLabel
        Me.Label152 = New RememberWhen.MyLabel
        Me.Label153 = New RememberWhen.MyLabel
        Me.Label154 = New RememberWhen.MyLabel
        Me.Label155 = New RememberWhen.MyLabel
        Me.Label156 = New RememberWhen.MyLabel
        Me.Label157 = New RememberWhen.MyLabel
        Me.Label158 = New RememberWhen.MyLabel
        Me.Label159 = New RememberWhen.MyLabel
        Me.Label160 = New RememberWhen.MyLabel
        Me.Label161 = New RememberWhen.MyLabel
        Me.Label162 = New RememberWhen.MyLabel
        Me.Label163 = New RememberWhen.MyLabel
        Me.Label164 = New RememberWhen.MyLabel
        Me.Label165 = New RememberWhen.MyLabel
        Me.Label166 = New RememberWhen.MyLabel
        Me.Label167 = New RememberWhen.MyLabel
        Me.Label168 = New RememberWhen.MyLabel
        Me.Label169 = New RememberWhen.MyLabel
        Me.Label170 = New RememberWhen.MyLabel
        Me.Label171 = New RememberWhen.MyLabel
        Me.Label172 = New RememberWhen.MyLabel
        Me.Label173 = New RememberWhen.MyLabel
        Me.Label174 = New RememberWhen.MyLabel
        Me.Label175 = New RememberWhen.MyLabel
        Me.Label176 = New RememberWhen.MyLabel
        Me.Label177 = New RememberWhen.MyLabel
        Me.Label178 = New RememberWhen.MyLabel
        Me.Label179 = New RememberWhen.MyLabel
        Me.Label180 = New RememberWhen.MyLabel
        Me.Label181 = New RememberWhen.MyLabel
        Me.Label182 = New RememberWhen.MyLabel
        Me.Label183 = New RememberWhen.MyLabel
        Me.Label184 = New RememberWhen.MyLabel
        Me.Label185 = New RememberWhen.MyLabel
        Me.Label186 = New RememberWhen.MyLabel
        Me.Label187 = New RememberWhen.MyLabel
        Me.Label188 = New RememberWhen.MyLabel
        Me.Label189 = New RememberWhen.MyLabel
        Me.grpAugust = New System.Windows.Forms.GroupBox
        Me.Label190 = New RememberWhen.MyLabel
        Me.Label191 = New RememberWhen.MyLabel
        Me.Label192 = New RememberWhen.MyLabel
        Me.Label193 = New RememberWhen.MyLabel
        Me.Label194 = New RememberWhen.MyLabel
        Me.Label195 = New RememberWhen.MyLabel
        Me.Label196 = New RememberWhen.MyLabel
        Me.Label197 = New RememberWhen.MyLabel
        Me.Label198 = New RememberWhen.MyLabel
        Me.Label199 = New RememberWhen.MyLabel
        Me.Label200 = New RememberWhen.MyLabel
        Me.Label201 = New RememberWhen.MyLabel
        Me.Label202 = New RememberWhen.MyLabel
        Me.Label203 = New RememberWhen.MyLabel
        Me.Label204 = New RememberWhen.MyLabel
        Me.Label205 = New RememberWhen.MyLabel
        Me.Label206 = New RememberWhen.MyLabel
        Me.Label207 = New RememberWhen.MyLabel
        Me.Label208 = New RememberWhen.MyLabel
        Me.Label209 = New RememberWhen.MyLabel
        Me.Label210 = New RememberWhen.MyLabel
        Me.Label211 = New RememberWhen.MyLabel
        Me.Label212 = New RememberWhen.MyLabel
        Me.Label213 = New RememberWhen.MyLabel
        Me.Label214 = New RememberWhen.MyLabel
        Me.Label215 = New RememberWhen.MyLabel
        Me.Label216 = New RememberWhen.MyLabel
        Me.Label217 = New RememberWhen.MyLabel
        Me.Label218 = New RememberWhen.MyLabel
        Me.Label219 = New RememberWhen.MyLabel
        Me.Label220 = New RememberWhen.MyLabel
        Me.Label221 = New RememberWhen.MyLabel
        Me.Label222 = New RememberWhen.MyLabel
        Me.Label223 = New RememberWhen.MyLabel
        Me.Label224 = New RememberWhen.MyLabel
        Me.Label225 = New RememberWhen.MyLabel
        Me.Label226 = New RememberWhen.MyLabel
        Me.Label227 = New RememberWhen.MyLabel
        Me.Label228 = New RememberWhen.MyLabel
        Me.Label229 = New RememberWhen.MyLabel
        Me.Label230 = New RememberWhen.MyLabel
        Me.Label231 = New RememberWhen.MyLabel
        Me.Label232 = New RememberWhen.MyLabel
        Me.Label233 = New RememberWhen.MyLabel
        Me.Label234 = New RememberWhen.MyLabel
        Me.Label235 = New RememberWhen.MyLabel
        Me.Label236 = New RememberWhen.MyLabel
        Me.Label237 = New RememberWhen.MyLabel
        Me.Label238 = New RememberWhen.MyLabel
        Me.grpJuly = New System.Windows.Forms.GroupBox
        Me.Label239 = New RememberWhen.MyLabel
        Me.Label240 = New RememberWhen.MyLabel
        Me.Label241 = New RememberWhen.MyLabel
        Me.Label242 = New RememberWhen.MyLabel
        Me.Label243 = New RememberWhen.MyLabel
        Me.Label244 = New RememberWhen.MyLabel
        Me.Label245 = New RememberWhen.MyLabel
        Me.Label246 = New RememberWhen.MyLabel
        Me.Label247 = New RememberWhen.MyLabel
        Me.Label248 = New RememberWhen.MyLabel
        Me.Label249 = New RememberWhen.MyLabel
        Me.Label250 = New RememberWhen.MyLabel
        Me.Label251 = New RememberWhen.MyLabel
        Me.Label252 = New RememberWhen.MyLabel
        Me.Label253 = New RememberWhen.MyLabel
        Me.Label254 = New RememberWhen.MyLabel
        Me.Label255 = New RememberWhen.MyLabel
        Me.Label256 = New RememberWhen.MyLabel
        Me.Label257 = New RememberWhen.MyLabel
        Me.Label258 = New RememberWhen.MyLabel
        Me.Label259 = New RememberWhen.MyLabel
        Me.Label260 = New RememberWhen.MyLabel
        Me.Label261 = New RememberWhen.MyLabel
        Me.Label262 = New RememberWhen.MyLabel
        Me.Label263 = New RememberWhen.MyLabel
        Me.Label264 = New RememberWhen.MyLabel
        Me.Label265 = New RememberWhen.MyLabel
        Me.Label266 = New RememberWhen.MyLabel
        Me.Label267 = New RememberWhen.MyLabel
        Me.Label268 = New RememberWhen.MyLabel
        Me.Label269 = New RememberWhen.MyLabel
        Me.Label270 = New RememberWhen.MyLabel
        Me.Label271 = New RememberWhen.MyLabel
        Me.Label272 = New RememberWhen.MyLabel
        Me.Label273 = New RememberWhen.MyLabel
        Me.Label274 = New RememberWhen.MyLabel
        Me.Label275 = New RememberWhen.MyLabel
        Me.Label276 = New RememberWhen.MyLabel
        Me.Label277 = New RememberWhen.MyLabel
        Me.Label278 = New RememberWhen.MyLabel
        Me.Label279 = New RememberWhen.MyLabel
        Me.Label280 = New RememberWhen.MyLabel
        Me.Label281 = New RememberWhen.MyLabel
        Me.Label282 = New RememberWhen.MyLabel
        Me.Label283 = New RememberWhen.MyLabel
        Me.Label284 = New RememberWhen.MyLabel
        Me.Label285 = New RememberWhen.MyLabel
        Me.Label286 = New RememberWhen.MyLabel
        Me.Label287 = New RememberWhen.MyLabel
        Me.grpJune = New System.Windows.Forms.GroupBox
        Me.Label288 = New RememberWhen.MyLabel
        Me.Label289 = New RememberWhen.MyLabel
        Me.Label290 = New RememberWhen.MyLabel
        Me.Label291 = New RememberWhen.MyLabel
        Me.Label292 = New RememberWhen.MyLabel
        Me.Label293 = New RememberWhen.MyLabel
        Me.Label294 = New RememberWhen.MyLabel
        Me.Label295 = New RememberWhen.MyLabel
        Me.Label296 = New RememberWhen.MyLabel
        Me.Label297 = New RememberWhen.MyLabel
        Me.Label298 = New RememberWhen.MyLabel
        Me.Label299 = New RememberWhen.MyLabel
        Me.Label300 = New RememberWhen.MyLabel
        Me.Label301 = New RememberWhen.MyLabel
        Me.Label302 = New RememberWhen.MyLabel
        Me.Label303 = New RememberWhen.MyLabel
        Me.Label304 = New RememberWhen.MyLabel
        Me.Label305 = New RememberWhen.MyLabel
        Me.Label306 = New RememberWhen.MyLabel
        Me.Label307 = New RememberWhen.MyLabel
        Me.Label308 = New RememberWhen.MyLabel
        Me.Label309 = New RememberWhen.MyLabel
        Me.Label310 = New RememberWhen.MyLabel
        Me.Label311 = New RememberWhen.MyLabel
        Me.Label312 = New RememberWhen.MyLabel
        Me.Label313 = New RememberWhen.MyLabel
        Me.Label314 = New RememberWhen.MyLabel
        Me.Label315 = New RememberWhen.MyLabel
        Me.Label316 = New RememberWhen.MyLabel
        Me.Label317 = New RememberWhen.MyLabel
        Me.Label318 = New RememberWhen.MyLabel
        Me.Label319 = New RememberWhen.MyLabel
        Me.Label320 = New RememberWhen.MyLabel
        Me.Label321 = New RememberWhen.MyLabel
        Me.Label322 = New RememberWhen.MyLabel
        Me.Label323 = New RememberWhen.MyLabel
        Me.Label324 = New RememberWhen.MyLabel
        Me.Label325 = New RememberWhen.MyLabel
        Me.Label326 = New RememberWhen.MyLabel
        Me.Label327 = New RememberWhen.MyLabel
        Me.Label328 = New RememberWhen.MyLabel
        Me.Label329 = New RememberWhen.MyLabel
        Me.Label330 = New RememberWhen.MyLabel
        Me.Label331 = New RememberWhen.MyLabel
        Me.Label332 = New RememberWhen.MyLabel
        Me.Label333 = New RememberWhen.MyLabel
        Me.Label334 = New RememberWhen.MyLabel
        Me.Label335 = New RememberWhen.MyLabel
        Me.Label336 = New RememberWhen.MyLabel
        Me.grpMay = New System.Windows.Forms.GroupBox
        Me.Label337 = New RememberWhen.MyLabel
        Me.Label338 = New RememberWhen.MyLabel
        Me.Label339 = New RememberWhen.MyLabel
        Me.Label340 = New RememberWhen.MyLabel
        Me.Label341 = New RememberWhen.MyLabel
        Me.Label342 = New RememberWhen.MyLabel
        Me.Label343 = New RememberWhen.MyLabel
        Me.Label344 = New RememberWhen.MyLabel
        Me.Label345 = New RememberWhen.MyLabel
        Me.Label346 = New RememberWhen.MyLabel
        Me.Label347 = New RememberWhen.MyLabel
        Me.Label348 = New RememberWhen.MyLabel
        Me.Label349 = New RememberWhen.MyLabel
        Me.Label350 = New RememberWhen.MyLabel
        Me.Label351 = New RememberWhen.MyLabel
        Me.Label352 = New RememberWhen.MyLabel
        Me.Label353 = New RememberWhen.MyLabel
        Me.Label354 = New RememberWhen.MyLabel
        Me.Label355 = New RememberWhen.MyLabel
        Me.Label356 = New RememberWhen.MyLabel
        Me.Label357 = New RememberWhen.MyLabel
        Me.Label358 = New RememberWhen.MyLabel
        Me.Label359 = New RememberWhen.MyLabel
        Me.Label360 = New RememberWhen.MyLabel
        Me.Label361 = New RememberWhen.MyLabel
        Me.Label362 = New RememberWhen.MyLabel
        Me.Label363 = New RememberWhen.MyLabel
        Me.Label364 = New RememberWhen.MyLabel
        Me.Label365 = New RememberWhen.MyLabel
        Me.Label366 = New RememberWhen.MyLabel
        Me.Label367 = New RememberWhen.MyLabel
        Me.Label368 = New RememberWhen.MyLabel
        Me.Label369 = New RememberWhen.MyLabel
        Me.Label370 = New RememberWhen.MyLabel
        Me.Label371 = New RememberWhen.MyLabel
        Me.Label372 = New RememberWhen.MyLabel
        Me.Label373 = New RememberWhen.MyLabel
        Me.Label374 = New RememberWhen.MyLabel
        Me.Label375 = New RememberWhen.MyLabel
        Me.Label376 = New RememberWhen.MyLabel
        Me.Label377 = New RememberWhen.MyLabel
        Me.Label378 = New RememberWhen.MyLabel
        Me.Label379 = New RememberWhen.MyLabel
        Me.Label380 = New RememberWhen.MyLabel
        Me.Label381 = New RememberWhen.MyLabel
        Me.Label382 = New RememberWhen.MyLabel
        Me.Label383 = New RememberWhen.MyLabel
        Me.Label384 = New RememberWhen.MyLabel
        Me.Label385 = New RememberWhen.MyLabel
        Me.grpDecember = New System.Windows.Forms.GroupBox
        Me.Label386 = New RememberWhen.MyLabel
        Me.Label387 = New RememberWhen.MyLabel
        Me.Label388 = New RememberWhen.MyLabel
        Me.Label389 = New RememberWhen.MyLabel
        Me.Label390 = New RememberWhen.MyLabel
        Me.Label391 = New RememberWhen.MyLabel
        Me.Label392 = New RememberWhen.MyLabel
        Me.Label393 = New RememberWhen.MyLabel
        Me.Label394 = New RememberWhen.MyLabel
        Me.Label395 = New RememberWhen.MyLabel
        Me.Label396 = New RememberWhen.MyLabel
        Me.Label397 = New RememberWhen.MyLabel
        Me.Label398 = New RememberWhen.MyLabel
        Me.Label399 = New RememberWhen.MyLabel
        Me.Label400 = New RememberWhen.MyLabel
        Me.Label401 = New RememberWhen.MyLabel
        Me.Label402 = New RememberWhen.MyLabel
        Me.Label403 = New RememberWhen.MyLabel
        Me.Label404 = New RememberWhen.MyLabel
        Me.Label405 = New RememberWhen.MyLabel
        Me.Label406 = New RememberWhen.MyLabel
        Me.Label407 = New RememberWhen.MyLabel
        Me.Label408 = New RememberWhen.MyLabel
        Me.Label409 = New RememberWhen.MyLabel
        Me.Label410 = New RememberWhen.MyLabel
        Me.Label411 = New RememberWhen.MyLabel
        Me.Label412 = New RememberWhen.MyLabel
        Me.Label413 = New RememberWhen.MyLabel
        Me.Label414 = New RememberWhen.MyLabel
        Me.Label415 = New RememberWhen.MyLabel
        Me.Label416 = New RememberWhen.MyLabel
        Me.Label417 = New RememberWhen.MyLabel
        Me.Label418 = New RememberWhen.MyLabel
        Me.Label419 = New RememberWhen.MyLabel
        Me.Label420 = New RememberWhen.MyLabel
        Me.Label421 = New RememberWhen.MyLabel
        Me.Label422 = New RememberWhen.MyLabel
        Me.Label423 = New RememberWhen.MyLabel
        Me.Label424 = New RememberWhen.MyLabel
        Me.Label425 = New RememberWhen.MyLabel
        Me.Label426 = New RememberWhen.MyLabel
        Me.Label427 = New RememberWhen.MyLabel
        Me.Label428 = New RememberWhen.MyLabel
        Me.Label429 = New RememberWhen.MyLabel
        Me.Label430 = New RememberWhen.MyLabel
        Me.Label431 = New RememberWhen.MyLabel
        Me.Label432 = New RememberWhen.MyLabel
        Me.Label433 = New RememberWhen.MyLabel
        Me.Label434 = New RememberWhen.MyLabel
        Me.grpNovember = New System.Windows.Forms.GroupBox
        Me.Label435 = New RememberWhen.MyLabel
        Me.Label436 = New RememberWhen.MyLabel
        Me.Label437 = New RememberWhen.MyLabel
        Me.Label438 = New RememberWhen.MyLabel
        Me.Label439 = New RememberWhen.MyLabel
        Me.Label440 = New RememberWhen.MyLabel
        Me.Label441 = New RememberWhen.MyLabel
        Me.Label442 = New RememberWhen.MyLabel
        Me.Label443 = New RememberWhen.MyLabel
        Me.Label444 = New RememberWhen.MyLabel
        Me.Label445 = New RememberWhen.MyLabel
        Me.Label446 = New RememberWhen.MyLabel
        Me.Label447 = New RememberWhen.MyLabel
        Me.Label448 = New RememberWhen.MyLabel
        Me.Label449 = New RememberWhen.MyLabel
        Me.Label450 = New RememberWhen.MyLabel
        Me.Label451 = New RememberWhen.MyLabel
        Me.Label452 = New RememberWhen.MyLabel
        Me.Label453 = New RememberWhen.MyLabel
        Me.Label454 = New RememberWhen.MyLabel
        Me.Label455 = New RememberWhen.MyLabel
        Me.Label456 = New RememberWhen.MyLabel
        Me.Label457 = New RememberWhen.MyLabel
        Me.Label458 = New RememberWhen.MyLabel
        Me.Label459 = New RememberWhen.MyLabel
        Me.Label460 = New RememberWhen.MyLabel
        Me.Label461 = New RememberWhen.MyLabel
        Me.Label462 = New RememberWhen.MyLabel
        Me.Label463 = New RememberWhen.MyLabel
        Me.Label464 = New RememberWhen.MyLabel
        Me.Label465 = New RememberWhen.MyLabel
        Me.Label466 = New RememberWhen.MyLabel
        Me.Label467 = New RememberWhen.MyLabel
        Me.Label468 = New RememberWhen.MyLabel
        Me.Label469 = New RememberWhen.MyLabel
        Me.Label470 = New RememberWhen.MyLabel
        Me.Label471 = New RememberWhen.MyLabel
        Me.Label472 = New RememberWhen.MyLabel
        Me.Label473 = New RememberWhen.MyLabel
        Me.Label474 = New RememberWhen.MyLabel
        Me.Label475 = New RememberWhen.MyLabel
        Me.Label476 = New RememberWhen.MyLabel
        Me.Label477 = New RememberWhen.MyLabel
        Me.Label478 = New RememberWhen.MyLabel
        Me.Label479 = New RememberWhen.MyLabel
        Me.Label480 = New RememberWhen.MyLabel
        Me.Label481 = New RememberWhen.MyLabel
        Me.Label482 = New RememberWhen.MyLabel
        Me.Label483 = New RememberWhen.MyLabel
        Me.grpOctober = New System.Windows.Forms.GroupBox
        Me.Label484 = New RememberWhen.MyLabel
        Me.Label485 = New RememberWhen.MyLabel
        Me.Label486 = New RememberWhen.MyLabel
        Me.Label487 = New RememberWhen.MyLabel
        Me.Label488 = New RememberWhen.MyLabel
        Me.Label489 = New RememberWhen.MyLabel
        Me.Label490 = New RememberWhen.MyLabel
        Me.Label491 = New RememberWhen.MyLabel
        Me.Label492 = New RememberWhen.MyLabel
        Me.Label493 = New RememberWhen.MyLabel
        Me.Label494 = New RememberWhen.MyLabel
        Me.Label495 = New RememberWhen.MyLabel
        Me.Label496 = New RememberWhen.MyLabel
        Me.Label497 = New RememberWhen.MyLabel
        Me.Label498 = New RememberWhen.MyLabel
        Me.Label499 = New RememberWhen.MyLabel
        Me.Label500 = New RememberWhen.MyLabel
        Me.Label501 = New RememberWhen.MyLabel
        Me.Label502 = New RememberWhen.MyLabel
        Me.Label503 = New RememberWhen.MyLabel
        Me.Label504 = New RememberWhen.MyLabel
        Me.Label505 = New RememberWhen.MyLabel
        Me.Label506 = New RememberWhen.MyLabel
        Me.Label507 = New RememberWhen.MyLabel
        Me.Label508 = New RememberWhen.MyLabel
        Me.Label509 = New RememberWhen.MyLabel
        Me.Label510 = New RememberWhen.MyLabel
        Me.Label511 = New RememberWhen.MyLabel
        Me.Label512 = New RememberWhen.MyLabel
        Me.Label513 = New RememberWhen.MyLabel
        Me.Label514 = New RememberWhen.MyLabel
        Me.Label515 = New RememberWhen.MyLabel
        Me.Label516 = New RememberWhen.MyLabel
        Me.Label517 = New RememberWhen.MyLabel
        Me.Label518 = New RememberWhen.MyLabel
        Me.Label519 = New RememberWhen.MyLabel
        Me.Label520 = New RememberWhen.MyLabel
        Me.Label521 = New RememberWhen.MyLabel
        Me.Label522 = New RememberWhen.MyLabel
        Me.Label523 = New RememberWhen.MyLabel
        Me.Label524 = New RememberWhen.MyLabel
        Me.Label525 = New RememberWhen.MyLabel
        Me.Label526 = New RememberWhen.MyLabel
        Me.Label527 = New RememberWhen.MyLabel
        Me.Label528 = New RememberWhen.MyLabel
        Me.Label529 = New RememberWhen.MyLabel
        Me.Label530 = New RememberWhen.MyLabel
        Me.Label531 = New RememberWhen.MyLabel
        Me.Label532 = New RememberWhen.MyLabel
        Me.grpSeptember = New System.Windows.Forms.GroupBox
        Me.Label533 = New RememberWhen.MyLabel
        Me.Label534 = New RememberWhen.MyLabel
        Me.Label535 = New RememberWhen.MyLabel
        Me.Label536 = New RememberWhen.MyLabel
        Me.Label537 = New RememberWhen.MyLabel
        Me.Label538 = New RememberWhen.MyLabel
        Me.Label539 = New RememberWhen.MyLabel
        Me.Label540 = New RememberWhen.MyLabel
        Me.Label541 = New RememberWhen.MyLabel
        Me.Label542 = New RememberWhen.MyLabel
        Me.Label543 = New RememberWhen.MyLabel
        Me.Label544 = New RememberWhen.MyLabel
        Me.Label545 = New RememberWhen.MyLabel
        Me.Label546 = New RememberWhen.MyLabel
        Me.Label547 = New RememberWhen.MyLabel
        Me.Label548 = New RememberWhen.MyLabel
        Me.Label549 = New RememberWhen.MyLabel
        Me.Label550 = New RememberWhen.MyLabel
        Me.Label551 = New RememberWhen.MyLabel
        Me.Label552 = New RememberWhen.MyLabel
        Me.Label553 = New RememberWhen.MyLabel
        Me.Label554 = New RememberWhen.MyLabel
        Me.Label555 = New RememberWhen.MyLabel
        Me.Label556 = New RememberWhen.MyLabel
        Me.Label557 = New RememberWhen.MyLabel
        Me.Label558 = New RememberWhen.MyLabel
        Me.Label559 = New RememberWhen.MyLabel
        Me.Label560 = New RememberWhen.MyLabel
        Me.Label561 = New RememberWhen.MyLabel
        Me.Label562 = New RememberWhen.MyLabel
        Me.Label563 = New RememberWhen.MyLabel
        Me.Label564 = New RememberWhen.MyLabel
        Me.Label565 = New RememberWhen.MyLabel
        Me.Label566 = New RememberWhen.MyLabel
        Me.Label567 = New RememberWhen.MyLabel
        Me.Label568 = New RememberWhen.MyLabel
        Me.Label569 = New RememberWhen.MyLabel
        Me.Label570 = New RememberWhen.MyLabel
        Me.Label571 = New RememberWhen.MyLabel
        Me.Label572 = New RememberWhen.MyLabel
        Me.Label573 = New RememberWhen.MyLabel
        Me.Label574 = New RememberWhen.MyLabel
        Me.Label575 = New RememberWhen.MyLabel
        Me.Label576 = New RememberWhen.MyLabel
        Me.Label577 = New RememberWhen.MyLabel
        Me.Label578 = New RememberWhen.MyLabel
        Me.Label579 = New RememberWhen.MyLabel
        Me.Label580 = New RememberWhen.MyLabel
        Me.Label581 = New RememberWhen.MyLabel
        Me.ContextMenu1 = New System.Windows.Forms.ContextMenu
        Me.MenuItem1 = New System.Windows.Forms.MenuItem
        Me.grpJanuary.SuspendLayout()
        Me.Panel8.SuspendLayout()
        CType(Me.nudYear, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpFebruary.SuspendLayout()
        Me.grpApril.SuspendLayout()
        Me.grpMarch.SuspendLayout()
        Me.grpAugust.SuspendLayout()
        Me.grpJuly.SuspendLayout()
        Me.grpJune.SuspendLayout()
        Me.grpMay.SuspendLayout()
        Me.grpDecember.SuspendLayout()
        Me.grpNovember.SuspendLayout()
        Me.grpOctober.SuspendLayout()
        Me.grpSeptember.SuspendLayout()
        Me.SuspendLayout()
        '
        'grpJanuary
        '
        Me.grpJanuary.BackColor = System.Drawing.SystemColors.Control
        Me.grpJanuary.Controls.Add(Me.Label2)
        Me.grpJanuary.Controls.Add(Me.Label3)
        Me.grpJanuary.Controls.Add(Me.Label4)
        Me.grpJanuary.Controls.Add(Me.Label5)
        Me.grpJanuary.Controls.Add(Me.Label6)
        Me.grpJanuary.Controls.Add(Me.Label7)
        Me.grpJanuary.Controls.Add(Me.Label8)
        Me.grpJanuary.Controls.Add(Me.Label37)
        Me.grpJanuary.Controls.Add(Me.Label38)
        Me.grpJanuary.Controls.Add(Me.Label39)
        Me.grpJanuary.Controls.Add(Me.Label40)
        Me.grpJanuary.Controls.Add(Me.Label41)
        Me.grpJanuary.Controls.Add(Me.Label42)
        Me.grpJanuary.Controls.Add(Me.Label43)
        Me.grpJanuary.Controls.Add(Me.Label30)
        Me.grpJanuary.Controls.Add(Me.Label31)
        Me.grpJanuary.Controls.Add(Me.Label32)
        Me.grpJanuary.Controls.Add(Me.Label33)
        Me.grpJanuary.Controls.Add(Me.Label34)
        Me.grpJanuary.Controls.Add(Me.Label35)
        Me.grpJanuary.Controls.Add(Me.Label36)
        Me.grpJanuary.Controls.Add(Me.Label16)
        Me.grpJanuary.Controls.Add(Me.Label17)
        Me.grpJanuary.Controls.Add(Me.Label18)
        Me.grpJanuary.Controls.Add(Me.Label19)
        Me.grpJanuary.Controls.Add(Me.Label20)
        Me.grpJanuary.Controls.Add(Me.Label21)
        Me.grpJanuary.Controls.Add(Me.Label22)
        Me.grpJanuary.Controls.Add(Me.Label23)
        Me.grpJanuary.Controls.Add(Me.Label24)
        Me.grpJanuary.Controls.Add(Me.Label25)
        Me.grpJanuary.Controls.Add(Me.Label26)
        Me.grpJanuary.Controls.Add(Me.Label27)
        Me.grpJanuary.Controls.Add(Me.Label28)
        Me.grpJanuary.Controls.Add(Me.Label29)
        Me.grpJanuary.Controls.Add(Me.Label9)
        Me.grpJanuary.Controls.Add(Me.Label10)
        Me.grpJanuary.Controls.Add(Me.Label11)
        Me.grpJanuary.Controls.Add(Me.Label12)
        Me.grpJanuary.Controls.Add(Me.Label13)
        Me.grpJanuary.Controls.Add(Me.Label14)
        Me.grpJanuary.Controls.Add(Me.Label15)
        Me.grpJanuary.Controls.Add(Me.Label0107)
        Me.grpJanuary.Controls.Add(Me.Label0106)
        Me.grpJanuary.Controls.Add(Me.Label0105)
        Me.grpJanuary.Controls.Add(Me.Label0104)
        Me.grpJanuary.Controls.Add(Me.Label0103)
        Me.grpJanuary.Controls.Add(Me.Label0102)
        Me.grpJanuary.Controls.Add(Me.Label0101)
        Me.grpJanuary.Font = New System.Drawing.Font("Verdana", 11.25!, System.Drawing.FontStyle.Bold)
        Me.grpJanuary.ForeColor = System.Drawing.Color.MidnightBlue
        Me.grpJanuary.Location = New System.Drawing.Point(4, 48)
        Me.grpJanuary.Name = "grpJanuary"
        Me.grpJanuary.Size = New System.Drawing.Size(198, 172)
        Me.grpJanuary.TabIndex = 822
        Me.grpJanuary.TabStop = False
        Me.grpJanuary.Text = "January"
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label2.Location = New System.Drawing.Point(166, 24)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(27, 12)
        Me.Label2.TabIndex = 48
        Me.Label2.Tag = ""
        Me.Label2.Text = "S"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label3.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label3.Location = New System.Drawing.Point(139, 24)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(27, 12)
        Me.Label3.TabIndex = 47
        Me.Label3.Tag = ""
        Me.Label3.Text = "F"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label4.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label4.Location = New System.Drawing.Point(112, 24)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(27, 12)
        Me.Label4.TabIndex = 46
        Me.Label4.Tag = ""
        Me.Label4.Text = "T"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label5.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label5.Location = New System.Drawing.Point(85, 24)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(27, 12)
        Me.Label5.TabIndex = 45
        Me.Label5.Tag = ""
        Me.Label5.Text = "W"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label6.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label6.Location = New System.Drawing.Point(58, 24)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(27, 12)
        Me.Label6.TabIndex = 44
        Me.Label6.Tag = ""
        Me.Label6.Text = "T"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label7.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label7.Location = New System.Drawing.Point(31, 24)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(27, 12)
        Me.Label7.TabIndex = 43
        Me.Label7.Tag = ""
        Me.Label7.Text = "M"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label8.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label8.Location = New System.Drawing.Point(4, 24)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(27, 12)
        Me.Label8.TabIndex = 42
        Me.Label8.Tag = ""
        Me.Label8.Text = "S"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label37
        '
        Me.Label37.BackColor = System.Drawing.Color.Orange
        Me.Label37.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label37.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label37.ForeColor = System.Drawing.Color.Black
        Me.Label37.Location = New System.Drawing.Point(166, 146)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(27, 22)
        Me.Label37.TabIndex = 41
        Me.Label37.Tag = "67"
        Me.Label37.Text = "31"
        Me.Label37.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label38
        '
        Me.Label38.BackColor = System.Drawing.Color.Orange
        Me.Label38.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label38.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label38.ForeColor = System.Drawing.Color.Black
        Me.Label38.Location = New System.Drawing.Point(139, 146)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(27, 22)
        Me.Label38.TabIndex = 40
        Me.Label38.Tag = "66"
        Me.Label38.Text = "31"
        Me.Label38.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label39
        '
        Me.Label39.BackColor = System.Drawing.Color.Orange
        Me.Label39.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label39.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label39.ForeColor = System.Drawing.Color.Black
        Me.Label39.Location = New System.Drawing.Point(112, 146)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(27, 22)
        Me.Label39.TabIndex = 39
        Me.Label39.Tag = "65"
        Me.Label39.Text = "31"
        Me.Label39.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label40
        '
        Me.Label40.BackColor = System.Drawing.Color.Orange
        Me.Label40.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label40.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label40.ForeColor = System.Drawing.Color.Black
        Me.Label40.Location = New System.Drawing.Point(85, 146)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(27, 22)
        Me.Label40.TabIndex = 38
        Me.Label40.Tag = "64"
        Me.Label40.Text = "31"
        Me.Label40.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label41
        '
        Me.Label41.BackColor = System.Drawing.Color.Orange
        Me.Label41.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label41.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label41.ForeColor = System.Drawing.Color.Black
        Me.Label41.Location = New System.Drawing.Point(58, 146)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(27, 22)
        Me.Label41.TabIndex = 37
        Me.Label41.Tag = "63"
        Me.Label41.Text = "31"
        Me.Label41.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label42
        '
        Me.Label42.BackColor = System.Drawing.Color.Orange
        Me.Label42.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label42.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label42.ForeColor = System.Drawing.Color.Black
        Me.Label42.Location = New System.Drawing.Point(31, 146)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(27, 22)
        Me.Label42.TabIndex = 36
        Me.Label42.Tag = "62"
        Me.Label42.Text = "31"
        Me.Label42.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label43
        '
        Me.Label43.BackColor = System.Drawing.Color.Orange
        Me.Label43.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label43.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label43.ForeColor = System.Drawing.Color.Black
        Me.Label43.Location = New System.Drawing.Point(4, 146)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(27, 22)
        Me.Label43.TabIndex = 35
        Me.Label43.Tag = "61"
        Me.Label43.Text = "31"
        Me.Label43.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label30
        '
        Me.Label30.BackColor = System.Drawing.Color.Orange
        Me.Label30.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label30.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.ForeColor = System.Drawing.Color.Black
        Me.Label30.Location = New System.Drawing.Point(166, 124)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(27, 22)
        Me.Label30.TabIndex = 34
        Me.Label30.Tag = "57"
        Me.Label30.Text = "31"
        Me.Label30.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label31
        '
        Me.Label31.BackColor = System.Drawing.Color.Orange
        Me.Label31.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label31.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.ForeColor = System.Drawing.Color.Black
        Me.Label31.Location = New System.Drawing.Point(139, 124)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(27, 22)
        Me.Label31.TabIndex = 33
        Me.Label31.Tag = "56"
        Me.Label31.Text = "31"
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label32
        '
        Me.Label32.BackColor = System.Drawing.Color.Orange
        Me.Label32.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label32.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.ForeColor = System.Drawing.Color.Black
        Me.Label32.Location = New System.Drawing.Point(112, 124)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(27, 22)
        Me.Label32.TabIndex = 32
        Me.Label32.Tag = "55"
        Me.Label32.Text = "31"
        Me.Label32.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label33
        '
        Me.Label33.BackColor = System.Drawing.Color.Orange
        Me.Label33.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label33.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.ForeColor = System.Drawing.Color.Black
        Me.Label33.Location = New System.Drawing.Point(85, 124)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(27, 22)
        Me.Label33.TabIndex = 31
        Me.Label33.Tag = "54"
        Me.Label33.Text = "31"
        Me.Label33.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label34
        '
        Me.Label34.BackColor = System.Drawing.Color.Orange
        Me.Label34.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label34.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.ForeColor = System.Drawing.Color.Black
        Me.Label34.Location = New System.Drawing.Point(58, 124)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(27, 22)
        Me.Label34.TabIndex = 30
        Me.Label34.Tag = "53"
        Me.Label34.Text = "31"
        Me.Label34.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label35
        '
        Me.Label35.BackColor = System.Drawing.Color.Orange
        Me.Label35.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label35.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label35.ForeColor = System.Drawing.Color.Black
        Me.Label35.Location = New System.Drawing.Point(31, 124)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(27, 22)
        Me.Label35.TabIndex = 29
        Me.Label35.Tag = "52"
        Me.Label35.Text = "31"
        Me.Label35.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label36
        '
        Me.Label36.BackColor = System.Drawing.Color.Orange
        Me.Label36.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label36.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label36.ForeColor = System.Drawing.Color.Black
        Me.Label36.Location = New System.Drawing.Point(4, 124)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(27, 22)
        Me.Label36.TabIndex = 28
        Me.Label36.Tag = "51"
        Me.Label36.Text = "31"
        Me.Label36.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label16
        '
        Me.Label16.BackColor = System.Drawing.Color.Orange
        Me.Label16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label16.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.Black
        Me.Label16.Location = New System.Drawing.Point(166, 102)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(27, 22)
        Me.Label16.TabIndex = 27
        Me.Label16.Tag = "47"
        Me.Label16.Text = "31"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label17
        '
        Me.Label17.BackColor = System.Drawing.Color.Orange
        Me.Label17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label17.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.ForeColor = System.Drawing.Color.Black
        Me.Label17.Location = New System.Drawing.Point(139, 102)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(27, 22)
        Me.Label17.TabIndex = 26
        Me.Label17.Tag = "46"
        Me.Label17.Text = "31"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label18
        '
        Me.Label18.BackColor = System.Drawing.Color.Orange
        Me.Label18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label18.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.ForeColor = System.Drawing.Color.Black
        Me.Label18.Location = New System.Drawing.Point(112, 102)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(27, 22)
        Me.Label18.TabIndex = 25
        Me.Label18.Tag = "45"
        Me.Label18.Text = "31"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label19
        '
        Me.Label19.BackColor = System.Drawing.Color.Orange
        Me.Label19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label19.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.ForeColor = System.Drawing.Color.Black
        Me.Label19.Location = New System.Drawing.Point(85, 102)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(27, 22)
        Me.Label19.TabIndex = 24
        Me.Label19.Tag = "44"
        Me.Label19.Text = "31"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label20
        '
        Me.Label20.BackColor = System.Drawing.Color.Orange
        Me.Label20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label20.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.ForeColor = System.Drawing.Color.Black
        Me.Label20.Location = New System.Drawing.Point(58, 102)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(27, 22)
        Me.Label20.TabIndex = 23
        Me.Label20.Tag = "43"
        Me.Label20.Text = "31"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label21
        '
        Me.Label21.BackColor = System.Drawing.Color.Orange
        Me.Label21.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label21.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.ForeColor = System.Drawing.Color.Black
        Me.Label21.Location = New System.Drawing.Point(31, 102)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(27, 22)
        Me.Label21.TabIndex = 22
        Me.Label21.Tag = "42"
        Me.Label21.Text = "31"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label22
        '
        Me.Label22.BackColor = System.Drawing.Color.Orange
        Me.Label22.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label22.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.ForeColor = System.Drawing.Color.Black
        Me.Label22.Location = New System.Drawing.Point(4, 102)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(27, 22)
        Me.Label22.TabIndex = 21
        Me.Label22.Tag = "41"
        Me.Label22.Text = "31"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label23
        '
        Me.Label23.BackColor = System.Drawing.Color.Orange
        Me.Label23.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label23.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.ForeColor = System.Drawing.Color.Black
        Me.Label23.Location = New System.Drawing.Point(166, 80)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(27, 22)
        Me.Label23.TabIndex = 20
        Me.Label23.Tag = "37"
        Me.Label23.Text = "31"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label24
        '
        Me.Label24.BackColor = System.Drawing.Color.Orange
        Me.Label24.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label24.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.ForeColor = System.Drawing.Color.Black
        Me.Label24.Location = New System.Drawing.Point(139, 80)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(27, 22)
        Me.Label24.TabIndex = 19
        Me.Label24.Tag = "36"
        Me.Label24.Text = "31"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label25
        '
        Me.Label25.BackColor = System.Drawing.Color.Orange
        Me.Label25.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label25.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.ForeColor = System.Drawing.Color.Black
        Me.Label25.Location = New System.Drawing.Point(112, 80)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(27, 22)
        Me.Label25.TabIndex = 18
        Me.Label25.Tag = "35"
        Me.Label25.Text = "31"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label26
        '
        Me.Label26.BackColor = System.Drawing.Color.Orange
        Me.Label26.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label26.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.ForeColor = System.Drawing.Color.Black
        Me.Label26.Location = New System.Drawing.Point(85, 80)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(27, 22)
        Me.Label26.TabIndex = 17
        Me.Label26.Tag = "34"
        Me.Label26.Text = "31"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label27
        '
        Me.Label27.BackColor = System.Drawing.Color.Orange
        Me.Label27.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label27.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))

        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
        InitializeComponentPart6()
        InitializeComponentPart7()
        InitializeComponentPart8()
        InitializeComponentPart9()
        InitializeComponentPart10()
        InitializeComponentPart11()
        InitializeComponentPart12()
    End Sub

#End Region

End Class
