Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Partial Friend Class Calculator
	Inherits System.Windows.Forms.Form
	''' <summary>
	''' Every field here is WithEvents, so a handler declared with a Handles clause on it follows
	''' the field. Assigning a different MenuItem moves the handler to that item, and setting the
	''' field to Nothing leaves the menu entry with no handler.
	''' </summary>
	Public WithEvents mnuequals As System.Windows.Forms.MenuItem
	''' <summary>
	''' Because the class is Friend, these Public fields can be read or replaced only by code in the
	''' same assembly, even though each is declared Public.
	''' </summary>
	Public WithEvents mnuoperations As System.Windows.Forms.MenuItem
	''' <summary>
	''' These four items and mnurmem1 to mnurmem4 each number 1 to 4, one per memory slot.
	''' </summary>
	Public WithEvents mnumem1 As System.Windows.Forms.MenuItem
	Public WithEvents mnumem2 As System.Windows.Forms.MenuItem
	Public WithEvents mnumem3 As System.Windows.Forms.MenuItem
	Public WithEvents mnumem4 As System.Windows.Forms.MenuItem
	''' <summary>
	''' Declaring a field creates no MenuItem, so each field is Nothing until an item is assigned to
	''' it. Reading a member such as Text or Checked before then throws a NullReferenceException.
	''' Until a field holds an item, a Handles clause on it is bound to nothing.
	''' </summary>
	Public WithEvents mnumemstore As System.Windows.Forms.MenuItem
	Public WithEvents mnurmem1 As System.Windows.Forms.MenuItem
	Public WithEvents mnurmem2 As System.Windows.Forms.MenuItem
	Public WithEvents mnurmem3 As System.Windows.Forms.MenuItem
	Public WithEvents mnurmem4 As System.Windows.Forms.MenuItem
	Public WithEvents mnumemuse As System.Windows.Forms.MenuItem
	Public WithEvents mnumemory As System.Windows.Forms.MenuItem
	Public WithEvents mnucommands As System.Windows.Forms.MenuItem
	''' <summary>
	''' The order of these declarations does not set the order or nesting of entries on screen. That
	''' comes only from the order in which items are added to a parent menu's MenuItems collection.
	''' </summary>
	Public WithEvents mnumuron As System.Windows.Forms.MenuItem
	Public WithEvents mnuhydrogenatommass As System.Windows.Forms.MenuItem
	Public WithEvents mnudeuterium As System.Windows.Forms.MenuItem
	Public WithEvents mnuhelium As System.Windows.Forms.MenuItem
	Public WithEvents mnuelectcomp As System.Windows.Forms.MenuItem
	Public WithEvents mnuelectron As System.Windows.Forms.MenuItem
	Public WithEvents mnuprotonmag As System.Windows.Forms.MenuItem
	Public WithEvents mnubohr As System.Windows.Forms.MenuItem
	Public WithEvents mnunuclear As System.Windows.Forms.MenuItem
	Public WithEvents mnuextra As System.Windows.Forms.MenuItem
	Public WithEvents mnufar As System.Windows.Forms.MenuItem
	Public WithEvents mnuelem As System.Windows.Forms.MenuItem
	Public WithEvents mnupro As System.Windows.Forms.MenuItem
	Public WithEvents mnuperm As System.Windows.Forms.MenuItem
	Public WithEvents mnubolt As System.Windows.Forms.MenuItem
	Public WithEvents mnumol As System.Windows.Forms.MenuItem
	Public WithEvents mnuryd As System.Windows.Forms.MenuItem
	Public WithEvents mnuato As System.Windows.Forms.MenuItem
	Public WithEvents mnuspeed As System.Windows.Forms.MenuItem
	Public WithEvents mnuavo As System.Windows.Forms.MenuItem
	Public WithEvents mnuele As System.Windows.Forms.MenuItem
	Public WithEvents mnuper As System.Windows.Forms.MenuItem
	Public WithEvents mnugra As System.Windows.Forms.MenuItem
	Public WithEvents mnuuni As System.Windows.Forms.MenuItem
	Public WithEvents mnuste As System.Windows.Forms.MenuItem
	Public WithEvents mnucur As System.Windows.Forms.MenuItem
	Public WithEvents mnuelect As System.Windows.Forms.MenuItem
	Public WithEvents mnuneu As System.Windows.Forms.MenuItem
	Public WithEvents mnugrat As System.Windows.Forms.MenuItem
	Public WithEvents mnurat As System.Windows.Forms.MenuItem
	Public WithEvents mnuboh As System.Windows.Forms.MenuItem
	Public WithEvents mnupla As System.Windows.Forms.MenuItem
	''' <summary>
	''' Each field is typed as MenuItem, so it can also hold an instance of a class derived from
	''' MenuItem. A Handles clause on the field still binds to the MenuItem events, such as Click or
	''' Popup, of whatever item is assigned.
	''' </summary>
	Public WithEvents mnuconstants As System.Windows.Forms.MenuItem
End Class
