Option Strict Off
Option Explicit On 
Imports VB = Microsoft.VisualBasic
Partial Public Class frmSelectIcon
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	''' <summary>
	''' The fields below are not declared in numeric order, and declaration order has no effect at
	''' run time. Layout and stacking follow the control properties and the order controls are added
	''' to their parent's Controls collection. Friend makes each control visible to other code in
	''' the same assembly. WithEvents lets Handles clauses on this form attach to whatever instance
	''' the field holds.
	''' </summary>
	Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' Names give no pairing rule. Panel8 follows PictureBox1, and later pairs mostly run
    ''' PictureBoxN then PanelN+1, so any code that builds a control name from a number has to use
    ''' the exact names declared here.
    ''' </summary>
    Friend WithEvents Panel8 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' PictureBox2 and PictureBox3 come back to back with no Panel between them, and PictureBox7
    ''' and PictureBox8 do the same below, so the list does not strictly alternate between the two
    ''' types.
    ''' </summary>
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox5 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox6 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel7 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox7 As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' Like every control field here, PictureBox8 holds Nothing until an instance is assigned to
    ''' it, and reading any property through it before then throws a NullReferenceException.
    ''' </summary>
    Friend WithEvents PictureBox8 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel9 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox9 As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' Me.Controls.Find(name, True) matches each control's Name property, which is a separate value
    ''' from the field name, and it looks inside nested containers such as these panels only because
    ''' its second argument is True.
    ''' </summary>
    Friend WithEvents Panel10 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox10 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel11 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox11 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel12 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox12 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel13 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox13 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel14 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox14 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel15 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox15 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel16 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox16 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel17 As System.Windows.Forms.Panel
    ''' <summary>
    ''' Panel17 and then Panel1, Panel2 and Panel3 follow one another with no PictureBox between
    ''' them, and the low numbers sit after Panel17, so the order of declarations says nothing about
    ''' numeric order.
    ''' </summary>
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    ''' <summary>
    ''' The numbers jump from 17 to 34 here, and again to 68 and to 102 further down, so a counter
    ''' that walks these names one by one would reach names that no field in this class carries.
    ''' </summary>
    Friend WithEvents PictureBox34 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel35 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox35 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel36 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox36 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel37 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox37 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel38 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox38 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel39 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox39 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel40 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox40 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel41 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox41 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel42 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox42 As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' WithEvents on a Panel allows Handles clauses for Panel events such as Click or Paint. A
    ''' click that lands on a child control raises that child's Click, not its parent's, so handling
    ''' Click on a Panel alone does not catch clicks on controls placed inside it.
    ''' </summary>
    Friend WithEvents Panel43 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox43 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel44 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox44 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel45 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox45 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel46 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox46 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel47 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox47 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel48 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox48 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel49 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox49 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel50 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox50 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel51 As System.Windows.Forms.Panel
    ''' <summary>
    ''' In VB each WithEvents field acts like a property. Assigning a new control to it unhooks
    ''' every Handles-bound handler from the old control and hooks them to the new one, and
    ''' assigning Nothing only unhooks them.
    ''' </summary>
    Friend WithEvents PictureBox68 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel69 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox69 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel70 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox70 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel71 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox71 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel72 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox72 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel73 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox73 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel74 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox74 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel75 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox75 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel76 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox76 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel77 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox77 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel78 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox78 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel79 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox79 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel80 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox80 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel81 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox81 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel82 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox82 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel83 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox83 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel84 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox84 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel85 As System.Windows.Forms.Panel
    ''' <summary>
    ''' From here to the end the pattern is regular, each PictureBoxN followed by PanelN+1, running
    ''' from PictureBox102 to Panel136.
    ''' </summary>
    Friend WithEvents PictureBox102 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel103 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox103 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel104 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox104 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel105 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox105 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel106 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox106 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel107 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox107 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel108 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox108 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel109 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox109 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel110 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox110 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel111 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox111 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel112 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox112 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel113 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox113 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel114 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox114 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel115 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox115 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel116 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox116 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel117 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox117 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel118 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox118 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel119 As System.Windows.Forms.Panel
    ''' <summary>
    ''' Because these fields are Friend rather than Private, another class in the assembly can
    ''' replace the control a field holds, so a handler cannot assume that the field still refers to
    ''' the control it was first hooked to.
    ''' </summary>
    Friend WithEvents PictureBox119 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel120 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox120 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel121 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox121 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel122 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox122 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel123 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox123 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel124 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox124 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel125 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox125 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel126 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox126 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel127 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox127 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel128 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox128 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel129 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox129 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel130 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox130 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel131 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox131 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel132 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox132 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel133 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox133 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel134 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox134 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel135 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox135 As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' Panel136 is the last control field. As a Panel it can host child controls through its
    ''' Controls collection, while each PictureBox field shows a picture through its Image property.
    ''' </summary>
    Friend WithEvents Panel136 As System.Windows.Forms.Panel
    ''' <summary>
    ''' This list is not declared WithEvents, so no Handles clause can bind to its events. It holds
    ''' Nothing until an ImageList is assigned to it. Being Private, other forms cannot reach it
    ''' directly.
    ''' </summary>
    Private glbImageList As ImageList
	
	''' <summary>
	''' Dim at class level makes this a Private field. As an Integer it reads 0 until code first
	''' assigns it, so 0 is also what it holds before any click is recorded. It is not Shared, so
	''' each open instance of this form keeps its own value.
	''' </summary>
	Dim LastClicked As Integer 'Holds last clicked image
	''' <summary>
	''' This is typed as the IContainer interface, so any container implementation can be assigned.
	''' It holds Nothing until assigned and is Private, so only this class can add components to it.
	''' </summary>
	Private components As System.ComponentModel.IContainer

	''' <summary>
	''' This constructor is public and takes no parameters, so other code can write New
	''' frmSelectIcon(). Each call makes a fresh form whose LastClicked starts at 0 and whose
	''' glbImageList starts as Nothing, since neither declaration has an initializer.
	''' </summary>
	Public Sub New()
		' VB allows MyBase.New only as the first statement of a constructor. Running the Form
		' constructor first means the base form is fully built before InitializeComponent works on
		' it, so any code placed above this line will not compile.
		MyBase.New()

		'This call is required by the Windows Form Designer.
		InitializeComponent()

	End Sub
#End Region
End Class
