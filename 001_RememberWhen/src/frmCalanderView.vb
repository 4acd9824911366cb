' Declares the fields of a Windows Forms form: GroupBoxes named after months, a large set of
' numbered MyLabel fields, a few plain Labels, a context menu with a menu item, an ImageList, and
' two private state values. Being Partial, these declarations merge with any other Partial
' frmCalanderView declaration into one class, so methods declared there can use these fields
' directly. Because the controls are declared WithEvents, any method in the class can attach to
' their events with a Handles clause. Reassigning one of these fields moves those handlers to the
' new control.
Partial Public Class frmCalanderView
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Friend access lets any code in the same assembly reach these four Labels, not just this
    ''' form's own members.
    ''' </summary>
    Friend WithEvents lblTextZero As System.Windows.Forms.Label
    Friend WithEvents lblTextOne As System.Windows.Forms.Label
    Friend WithEvents lblTextTwo As System.Windows.Forms.Label
    Friend WithEvents lblTextThree As System.Windows.Forms.Label
    ''' <summary>
    ''' Label582 is a plain System.Windows.Forms.Label, while every other LabelNNN field in this
    ''' class is typed MyLabel.
    ''' </summary>
    Friend WithEvents Label582 As System.Windows.Forms.Label
    ''' <summary>
    ''' lblZero through lblThree are typed MyLabel, while the lblText fields above use the standard
    ''' Label type.
    ''' </summary>
    Friend WithEvents lblThree As MyLabel
    Friend WithEvents lblTwo As MyLabel
    Friend WithEvents lblOne As MyLabel
    Friend WithEvents lblZero As MyLabel
    ''' <summary>
    ''' These month GroupBoxes are declared out of calendar order. Declaration order has no effect
    ''' on layout or z-order, which depend on the order controls are added to a Controls collection.
    ''' </summary>
    Friend WithEvents grpSeptember As System.Windows.Forms.GroupBox
    Friend WithEvents grpOctober As System.Windows.Forms.GroupBox
    Friend WithEvents grpNovember As System.Windows.Forms.GroupBox
    Friend WithEvents grpDecember As System.Windows.Forms.GroupBox
    Friend WithEvents grpMay As System.Windows.Forms.GroupBox
    Friend WithEvents grpJune As System.Windows.Forms.GroupBox
    Friend WithEvents grpJuly As System.Windows.Forms.GroupBox
    Friend WithEvents grpAugust As System.Windows.Forms.GroupBox
    Friend WithEvents grpMarch As System.Windows.Forms.GroupBox
    Friend WithEvents grpApril As System.Windows.Forms.GroupBox
    Friend WithEvents grpFebruary As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' The numbered MyLabel fields fall into three name ranges: 446 through 581 (with Label449 and
    ''' Label450 placed around the menu fields), 104 through 160, and 218 through 274. The numbers
    ''' in the names do not run continuously across these ranges.
    ''' </summary>
    Friend WithEvents Label581 As MyLabel
    Friend WithEvents Label580 As MyLabel
    Friend WithEvents Label579 As MyLabel
    Friend WithEvents Label578 As MyLabel
    Friend WithEvents Label577 As MyLabel
    Friend WithEvents Label576 As MyLabel
    Friend WithEvents Label575 As MyLabel
    Friend WithEvents Label574 As MyLabel
    Friend WithEvents Label573 As MyLabel
    Friend WithEvents Label572 As MyLabel
    Friend WithEvents Label571 As MyLabel
    Friend WithEvents Label570 As MyLabel
    Friend WithEvents Label569 As MyLabel
    Friend WithEvents Label568 As MyLabel
    Friend WithEvents Label567 As MyLabel
    Friend WithEvents Label566 As MyLabel
    Friend WithEvents Label565 As MyLabel
    Friend WithEvents Label564 As MyLabel
    Friend WithEvents Label563 As MyLabel
    Friend WithEvents Label562 As MyLabel
    Friend WithEvents Label561 As MyLabel
    Friend WithEvents Label560 As MyLabel
    Friend WithEvents Label559 As MyLabel
    Friend WithEvents Label558 As MyLabel
    Friend WithEvents Label557 As MyLabel
    Friend WithEvents Label556 As MyLabel
    Friend WithEvents Label555 As MyLabel
    Friend WithEvents Label554 As MyLabel
    Friend WithEvents Label553 As MyLabel
    Friend WithEvents Label552 As MyLabel
    Friend WithEvents Label551 As MyLabel
    Friend WithEvents Label550 As MyLabel
    Friend WithEvents Label549 As MyLabel
    Friend WithEvents Label548 As MyLabel
    Friend WithEvents Label547 As MyLabel
    Friend WithEvents Label546 As MyLabel
    Friend WithEvents Label545 As MyLabel
    Friend WithEvents Label544 As MyLabel
    Friend WithEvents Label543 As MyLabel
    Friend WithEvents Label542 As MyLabel
    Friend WithEvents Label541 As MyLabel
    Friend WithEvents Label540 As MyLabel
    Friend WithEvents Label539 As MyLabel
    Friend WithEvents Label538 As MyLabel
    Friend WithEvents Label537 As MyLabel
    Friend WithEvents Label536 As MyLabel
    Friend WithEvents Label535 As MyLabel
    Friend WithEvents Label534 As MyLabel
    Friend WithEvents Label533 As MyLabel
    Friend WithEvents Label532 As MyLabel
    Friend WithEvents Label531 As MyLabel
    Friend WithEvents Label530 As MyLabel
    Friend WithEvents Label529 As MyLabel
    Friend WithEvents Label528 As MyLabel
    Friend WithEvents Label527 As MyLabel
    Friend WithEvents Label526 As MyLabel
    Friend WithEvents Label525 As MyLabel
    Friend WithEvents Label524 As MyLabel
    Friend WithEvents Label523 As MyLabel
    Friend WithEvents Label522 As MyLabel
    Friend WithEvents Label521 As MyLabel
    Friend WithEvents Label520 As MyLabel
    Friend WithEvents Label519 As MyLabel
    Friend WithEvents Label518 As MyLabel
    Friend WithEvents Label517 As MyLabel
    Friend WithEvents Label516 As MyLabel
    Friend WithEvents Label515 As MyLabel
    Friend WithEvents Label514 As MyLabel
    Friend WithEvents Label513 As MyLabel
    Friend WithEvents Label512 As MyLabel
    Friend WithEvents Label511 As MyLabel
    Friend WithEvents Label510 As MyLabel
    Friend WithEvents Label509 As MyLabel
    Friend WithEvents Label508 As MyLabel
    Friend WithEvents Label507 As MyLabel
    Friend WithEvents Label506 As MyLabel
    Friend WithEvents Label505 As MyLabel
    Friend WithEvents Label504 As MyLabel
    Friend WithEvents Label503 As MyLabel
    Friend WithEvents Label502 As MyLabel
    Friend WithEvents Label501 As MyLabel
    Friend WithEvents Label500 As MyLabel
    Friend WithEvents Label499 As MyLabel
    Friend WithEvents Label498 As MyLabel
    Friend WithEvents Label497 As MyLabel
    Friend WithEvents Label496 As MyLabel
    Friend WithEvents Label495 As MyLabel
    Friend WithEvents Label494 As MyLabel
    Friend WithEvents Label493 As MyLabel
    Friend WithEvents Label492 As MyLabel
    Friend WithEvents Label491 As MyLabel
    Friend WithEvents Label490 As MyLabel
    Friend WithEvents Label489 As MyLabel
    Friend WithEvents Label488 As MyLabel
    Friend WithEvents Label487 As MyLabel
    Friend WithEvents Label486 As MyLabel
    Friend WithEvents Label485 As MyLabel
    Friend WithEvents Label484 As MyLabel
    Friend WithEvents Label483 As MyLabel
    Friend WithEvents Label482 As MyLabel
    Friend WithEvents Label481 As MyLabel
    Friend WithEvents Label480 As MyLabel
    Friend WithEvents Label479 As MyLabel
    Friend WithEvents Label478 As MyLabel
    Friend WithEvents Label477 As MyLabel
    Friend WithEvents Label476 As MyLabel
    Friend WithEvents Label475 As MyLabel
    Friend WithEvents Label474 As MyLabel
    Friend WithEvents Label473 As MyLabel
    Friend WithEvents Label472 As MyLabel
    Friend WithEvents Label471 As MyLabel
    Friend WithEvents Label470 As MyLabel
    Friend WithEvents Label469 As MyLabel
    Friend WithEvents Label468 As MyLabel
    Friend WithEvents Label467 As MyLabel
    Friend WithEvents Label466 As MyLabel
    Friend WithEvents Label465 As MyLabel
    Friend WithEvents Label464 As MyLabel
    Friend WithEvents Label463 As MyLabel
    Friend WithEvents Label462 As MyLabel
    Friend WithEvents Label461 As MyLabel
    Friend WithEvents Label460 As MyLabel
    Friend WithEvents Label459 As MyLabel
    Friend WithEvents Label458 As MyLabel
    Friend WithEvents Label457 As MyLabel
    Friend WithEvents Label456 As MyLabel
    Friend WithEvents Label455 As MyLabel
    Friend WithEvents Label454 As MyLabel
    Friend WithEvents Label453 As MyLabel
    Friend WithEvents Label452 As MyLabel
    Friend WithEvents Label451 As MyLabel
    Friend WithEvents Label450 As MyLabel
    ''' <summary>
    ''' MenuItem1 uses the older System.Windows.Forms.MenuItem class, which belongs with ContextMenu
    ''' rather than ContextMenuStrip. Declaring it WithEvents lets a Click handler bind to it
    ''' through Handles.
    ''' </summary>
    Friend WithEvents MenuItem1 As System.Windows.Forms.MenuItem
    Friend WithEvents Label449 As MyLabel
    ''' <summary>
    ''' ContextMenu1 only takes effect where it is assigned to a control's ContextMenu property.
    ''' </summary>
    Friend WithEvents ContextMenu1 As System.Windows.Forms.ContextMenu
    Friend WithEvents Label448 As MyLabel
    Friend WithEvents Label447 As MyLabel
    Friend WithEvents Label446 As MyLabel
    ''' <summary>
    ''' This run of MyLabel fields, 104 through 160, is declared in ascending order, unlike the
    ''' descending run above.
    ''' </summary>
    Friend WithEvents Label104 As MyLabel
    Friend WithEvents Label105 As MyLabel
    Friend WithEvents Label106 As MyLabel
    Friend WithEvents Label107 As MyLabel
    Friend WithEvents Label108 As MyLabel
    Friend WithEvents Label109 As MyLabel
    Friend WithEvents Label110 As MyLabel
    Friend WithEvents Label111 As MyLabel
    Friend WithEvents Label112 As MyLabel
    Friend WithEvents Label113 As MyLabel
    Friend WithEvents Label114 As MyLabel
    Friend WithEvents Label115 As MyLabel
    Friend WithEvents Label116 As MyLabel
    Friend WithEvents Label117 As MyLabel
    Friend WithEvents Label118 As MyLabel
    Friend WithEvents Label119 As MyLabel
    Friend WithEvents Label120 As MyLabel
    Friend WithEvents Label121 As MyLabel
    Friend WithEvents Label122 As MyLabel
    Friend WithEvents Label123 As MyLabel
    Friend WithEvents Label124 As MyLabel
    Friend WithEvents Label125 As MyLabel
    Friend WithEvents Label126 As MyLabel
    Friend WithEvents Label127 As MyLabel
    Friend WithEvents Label128 As MyLabel
    Friend WithEvents Label129 As MyLabel
    Friend WithEvents Label130 As MyLabel
    Friend WithEvents Label131 As MyLabel
    Friend WithEvents Label132 As MyLabel
    Friend WithEvents Label133 As MyLabel
    Friend WithEvents Label134 As MyLabel
    Friend WithEvents Label135 As MyLabel
    Friend WithEvents Label136 As MyLabel
    Friend WithEvents Label137 As MyLabel
    Friend WithEvents Label138 As MyLabel
    Friend WithEvents Label139 As MyLabel
    Friend WithEvents Label140 As MyLabel
    Friend WithEvents Label141 As MyLabel
    Friend WithEvents Label142 As MyLabel
    Friend WithEvents Label143 As MyLabel
    Friend WithEvents Label144 As MyLabel
    Friend WithEvents Label145 As MyLabel
    Friend WithEvents Label146 As MyLabel
    Friend WithEvents Label147 As MyLabel
    Friend WithEvents Label148 As MyLabel
    Friend WithEvents Label149 As MyLabel
    Friend WithEvents Label150 As MyLabel
    Friend WithEvents Label151 As MyLabel
    Friend WithEvents Label152 As MyLabel
    Friend WithEvents Label153 As MyLabel
    Friend WithEvents Label154 As MyLabel
    Friend WithEvents Label155 As MyLabel
    Friend WithEvents Label156 As MyLabel
    Friend WithEvents Label157 As MyLabel
    Friend WithEvents Label158 As MyLabel
    Friend WithEvents Label159 As MyLabel
    Friend WithEvents Label160 As MyLabel
    ''' <summary>
    ''' This run of MyLabel fields, 218 through 274, continues in ascending order and is the last
    ''' set of control fields in the class.
    ''' </summary>
    Friend WithEvents Label218 As MyLabel
    Friend WithEvents Label219 As MyLabel
    Friend WithEvents Label220 As MyLabel
    Friend WithEvents Label221 As MyLabel
    Friend WithEvents Label222 As MyLabel
    Friend WithEvents Label223 As MyLabel
    Friend WithEvents Label224 As MyLabel
    Friend WithEvents Label225 As MyLabel
    Friend WithEvents Label226 As MyLabel
    Friend WithEvents Label227 As MyLabel
    Friend WithEvents Label228 As MyLabel
    Friend WithEvents Label229 As MyLabel
    Friend WithEvents Label230 As MyLabel
    Friend WithEvents Label231 As MyLabel
    Friend WithEvents Label232 As MyLabel
    Friend WithEvents Label233 As MyLabel
    Friend WithEvents Label234 As MyLabel
    Friend WithEvents Label235 As MyLabel
    Friend WithEvents Label236 As MyLabel
    Friend WithEvents Label237 As MyLabel
    Friend WithEvents Label238 As MyLabel
    Friend WithEvents Label239 As MyLabel
    Friend WithEvents Label240 As MyLabel
    Friend WithEvents Label241 As MyLabel
    Friend WithEvents Label242 As MyLabel
    Friend WithEvents Label243 As MyLabel
    Friend WithEvents Label244 As MyLabel
    Friend WithEvents Label245 As MyLabel
    Friend WithEvents Label246 As MyLabel
    Friend WithEvents Label247 As MyLabel
    Friend WithEvents Label248 As MyLabel
    Friend WithEvents Label249 As MyLabel
    Friend WithEvents Label250 As MyLabel
    Friend WithEvents Label251 As MyLabel
    Friend WithEvents Label252 As MyLabel
    Friend WithEvents Label253 As MyLabel
    Friend WithEvents Label254 As MyLabel
    Friend WithEvents Label255 As MyLabel
    Friend WithEvents Label256 As MyLabel
    Friend WithEvents Label257 As MyLabel
    Friend WithEvents Label258 As MyLabel
    Friend WithEvents Label259 As MyLabel
    Friend WithEvents Label260 As MyLabel
    Friend WithEvents Label261 As MyLabel
    Friend WithEvents Label262 As MyLabel
    Friend WithEvents Label263 As MyLabel
    Friend WithEvents Label264 As MyLabel
    Friend WithEvents Label265 As MyLabel
    Friend WithEvents Label266 As MyLabel
    Friend WithEvents Label267 As MyLabel
    Friend WithEvents Label268 As MyLabel
    Friend WithEvents Label269 As MyLabel
    Friend WithEvents Label270 As MyLabel
    Friend WithEvents Label271 As MyLabel
    Friend WithEvents Label272 As MyLabel
    Friend WithEvents Label273 As MyLabel
    Friend WithEvents Label274 As MyLabel

    ''' <summary>
    ''' glbImageList is Private, so it is shared by every member of this form but is not visible
    ''' outside it. It is Nothing until an ImageList instance is assigned.
    ''' </summary>
    Private glbImageList As ImageList
    ''' <summary>
    ''' LastClicked is a String field that starts as Nothing, not an empty string, so code that
    ''' reads it before any assignment has to handle Nothing.
    ''' </summary>
    Private LastClicked As String
    ''' <summary>
    ''' IsDisplayed starts as False, which is the default for a Boolean field, until some member of
    ''' the form sets it.
    ''' </summary>
    Private IsDisplayed As Boolean
    ''' <summary>
    ''' components is typed as IContainer and starts as Nothing, so any code that disposes it needs
    ''' to test for Nothing first.
    ''' </summary>
    Private components As System.ComponentModel.IContainer

End Class
