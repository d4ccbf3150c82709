' Declares the state and controls of Form1, a Windows Forms window. The declarations cover private
' working fields (two flags, a Short, an Integer and many Strings), a few public fields that other
' classes can read or write, and a SAPI SpVoice speech object. They also cover designer-style
' fields for rich text boxes, web browsers, tab pages, split containers, context menus, file,
' font, color and print dialogs, timers, and VB6-compatibility directory and file list boxes.
' Every control field from DirListBox1 onward is Friend WithEvents, so event wiring follows
' assignment: the object a field currently holds is the one whose events reach that field's
' Handles procedures. The Assign setters and RetrieveComponents at the end store or return objects
' exactly as given, without creating, checking or disposing anything. The Imports line brings
' DirListBox and FileListBox into scope without qualification.
Imports Microsoft.VisualBasic.Compatibility.VB6

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' GamesAreLoading and Organizing are the only Boolean fields, and both start False. Dim at
    ''' class level makes these fields, like every Dim field below, Private to Form1, so only
    ''' Form1's own members can read or change them.
    ''' </summary>
    Dim GamesAreLoading As Boolean
    Dim Organizing As Boolean
    ''' <summary>
    ''' AppFolder and the other String fields have no initializer, so each starts as Nothing.
    ''' Calling an instance member such as Length, Trim or Substring on one before it is assigned
    ''' throws NullReferenceException. VB's own string functions such as Len and Mid, and the &amp;
    ''' operator, treat Nothing as an empty string.
    ''' </summary>
    Dim AppFolder As String
    ''' <summary>
    ''' Holds SAPI's SpVoice COM object through the SpeechLib interop assembly. WithEvents lets
    ''' procedures declared Handles Voice.&lt;event&gt; receive the voice's events for whichever
    ''' SpVoice instance the field holds. The field starts as Nothing, so Voice.Speak or any
    ''' property access before a New SpVoice is assigned throws NullReferenceException.
    ''' </summary>
    Dim WithEvents Voice As SpeechLib.SpVoice
    ''' <summary>
    ''' The type is SpeechVoiceSpeakFlags, the flag set that SpVoice.Speak takes as its second
    ''' argument, not a voice object. Until assigned it holds the enum's zero value, SVSFDefault.
    ''' Under that value Speak runs synchronously and returns only after the text has been spoken,
    ''' which blocks the calling thread for that time.
    ''' </summary>
    Dim DefaultVoice As SpeechLib.SpeechVoiceSpeakFlags
    Dim any As String
    Dim Startb As String
    ''' <summary>
    ''' The trailing underscore is needed because End is a reserved word in VB. With it the name is
    ''' an ordinary identifier.
    ''' </summary>
    Dim End_ As String
    ''' <summary>
    ''' Fields declared at form level keep their values between event-handler calls for as long as
    ''' the form instance lives. A value one handler leaves in NewString through NewString6 is still
    ''' there when another handler reads it, unless something overwrites it.
    ''' </summary>
    Dim NewString As String
    Dim NewString1 As String
    Dim NewString2 As String
    Dim NewString3 As String
    Dim NewString4 As String
    Dim NewString5 As String
    Dim NewString6 As String
    Dim FirstString As String
    Dim SecondString As String
    ''' <summary>
    ''' Short is 16-bit, so Revalue can hold only -32,768 to 32,767. VB checks integer overflow
    ''' unless the project turns it off. For example, 32,767 + 1 assigned back to Revalue raises
    ''' OverflowException instead of wrapping to -32,768, and CShort("40000") fails the same way.
    ''' </summary>
    Dim Revalue As Short
    Dim MyFind As String
    Dim replaceStr As String
    Dim stsearch As String
    ''' <summary>
    ''' The fields from fname1 through bdeh are Public, unlike the Dim fields around them. Any code
    ''' holding a Form1 reference can read or replace them, so their values can change between this
    ''' form's own handler calls.
    ''' </summary>
    Public fname1 As String
    ''' <summary>
    ''' A two-dimensional String array that starts as Nothing. Indexing it or calling GetUpperBound
    ''' before a ReDim or assignment throws NullReferenceException. VB upper bounds are inclusive,
    ''' so ReDim word(2, 3) gives 3 × 4 = 12 elements. ReDim Preserve can change only the last
    ''' dimension; changing the first one requires a plain ReDim, which discards the contents.
    ''' </summary>
    Public word(,) As String
    Public cs As Integer
    ''' <summary>
    ''' Four public Integer fields, ge0 to ge3, each starting at 0. Integer is 32-bit, so under VB's
    ''' default overflow checking, a result above 2,147,483,647 raises OverflowException rather than
    ''' wrapping.
    ''' </summary>
    Public ge0 As Integer
    Public ge1 As Integer
    Public ge2 As Integer
    Public ge3 As Integer
    Public stnn As String
    Public bdeh As String
    Dim stnstart As String
    Dim hmstart As String
    Dim hmtail As String
    Dim ayt As String
    Dim sear As String
    Dim dys As String
    Dim studecre As String
    Dim studinc As String
    Dim centshelp As String
    Dim defaul As String
    Dim cele As String
    Dim hmtext As String
    Dim hmstring As String
    Dim Asnsvoice As String
    Dim asnsrate As String
    Dim cap1 As String
    Dim SongL As String
    Dim FloatL As String
    Dim Lables As String
    Dim ListL As String
    Dim MKVL As String
    Dim VideoL As String
    Dim CambL As String
    Dim ASFL As String
    Dim DVDL As String
    Dim CDL As String
    Dim SContextM As String
    Dim SToolsL As String
    Dim cha As String
    Dim LableScontext As String
    Dim LableSizing As String
    Dim fnsz As String
    Dim LablesBasIN As String
    Dim LablesCoDeING As String
    Dim LablesPAD As String
    Dim Labletools As String
    Dim Labelsizes As String
    Dim UndosLables As String
    Dim UndoSTools As String
    Dim EnggSpelling As String
    Dim Oppenduo As String
    Dim FontsL As String
    Dim UndoRCCL As String
    Dim UndoWebL As String
    Dim OpLables As String
    Dim RecordL As String
    Dim MyMakingL As String
    Dim GoneL As String
    Dim SendL As String
    Dim MakingL As String
    ''' <summary>
    ''' Countals is the only Integer among the private Dim fields, and it starts at 0.
    ''' </summary>
    Dim Countals As Integer
    Dim mature As String
    Dim ResersL As String
    Dim ppt As String
    Dim OpenL As String
    Dim ANGLS As String
    Dim WWL As String
    Dim Legenl As String

    ''' <summary>
    ''' IContainer extends IDisposable, and disposing a standard System.ComponentModel.Container
    ''' disposes every component added to it. The field is Nothing unless assigned, and
    ''' RetrieveComponents returns it as it stands, so a caller may receive Nothing.
    ''' </summary>
    Private components As System.ComponentModel.IContainer
    ''' <summary>
    ''' Friend makes the field visible across the assembly, and WithEvents makes each assignment to
    ''' it remove the Handles-clause handlers from the old object and add them to the new one.
    ''' DirListBox comes from the VB6 compatibility library: its Path property is the directory it
    ''' shows, and changing Path raises its Change event.
    ''' </summary>
    Friend WithEvents DirListBox1 As Microsoft.VisualBasic.Compatibility.VB6.DirListBox
    ''' <summary>
    ''' A FileListBox lists the files in the directory given by its Path property. It does not
    ''' follow a DirListBox on its own; the two are separate controls until code copies one Path to
    ''' the other.
    ''' </summary>
    Friend WithEvents FileListBox1 As Microsoft.VisualBasic.Compatibility.VB6.FileListBox
    ''' <summary>
    ''' A RichTextBox holds text together with RTF formatting. Text returns the plain characters,
    ''' Rtf returns the formatted form, and LoadFile and SaveFile read and write either form.
    ''' </summary>
    Friend WithEvents RichTextBox2 As RichTextBox
    Friend WithEvents RichTextBox3 As RichTextBox
    Friend WithEvents RichTextBox4 As RichTextBox
    ''' <summary>
    ''' Each SplitContainer has two panels and a movable splitter. Setting SplitterDistance to a
    ''' value that leaves either panel smaller than its Panel1MinSize or Panel2MinSize throws an
    ''' exception.
    ''' </summary>
    Friend WithEvents SplitContainer1 As SplitContainer
    Friend WithEvents SplitContainer2 As SplitContainer
    Friend WithEvents SplitContainer3 As SplitContainer
    Friend WithEvents SplitContainer4 As SplitContainer
    Friend WithEvents SplitContainer5 As SplitContainer
    ''' <summary>
    ''' A ContextMenuStrip appears on right-click only over controls whose ContextMenuStrip property
    ''' refers to it, or when its Show method is called. Its Opening event fires first and can
    ''' cancel the display.
    ''' </summary>
    Friend WithEvents ContextMenuStrip1 As ContextMenuStrip
    ''' <summary>
    ''' A ToolStripMenuItem raises Click when the user chooses it. With WithEvents, a handler
    ''' declared Handles CopyToolStripMenuItem.Click stays attached to whichever item this field
    ''' holds.
    ''' </summary>
    Friend WithEvents CopyToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents CutToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents PasteToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents SelectToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents SelectAllToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents RedoToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents UndoToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ReplaceAllToolStripMenuItem As ToolStripMenuItem
    ''' <summary>
    ''' In the numbered ToolStripMenuItem fields, the user sees each item's Text, not its field
    ''' name. The number only reflects the order of creation.
    ''' </summary>
    Friend WithEvents ContextMenuStrip2 As ContextMenuStrip
    Friend WithEvents ToolStripMenuItem1 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem2 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem3 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem4 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem5 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem6 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem7 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem8 As ToolStripMenuItem
    Friend WithEvents ContextMenuStrip3 As ContextMenuStrip
    Friend WithEvents ToolStripMenuItem9 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem10 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem11 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem12 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem13 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem14 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem15 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem16 As ToolStripMenuItem
    Friend WithEvents ContextMenuStrip4 As ContextMenuStrip
    Friend WithEvents ToolStripMenuItem17 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem18 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem19 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem20 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem21 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem22 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem23 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem24 As ToolStripMenuItem
    ''' <summary>
    ''' SaveFileDialog.ShowDialog returns DialogResult.OK only when the user confirms, so FileName
    ''' is meaningful only after that result. OverwritePrompt is True by default, so the dialog asks
    ''' before it lets the user pick an existing file.
    ''' </summary>
    Friend WithEvents SaveFileDialog1 As SaveFileDialog
    Friend WithEvents SaveToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents SaveToolStripMenuItem1 As ToolStripMenuItem
    Friend WithEvents SaveToolStripMenuItem2 As ToolStripMenuItem
    Friend WithEvents SaveToolStripMenuItem3 As ToolStripMenuItem
    Friend WithEvents SaveToolStripMenuItem4 As ToolStripMenuItem
    Friend WithEvents SToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents SaveToolStripMenuItem5 As ToolStripMenuItem
    Friend WithEvents SaveToolStripMenuItem6 As ToolStripMenuItem
    ''' <summary>
    ''' Each dialog instance keeps its own FileName, Filter and InitialDirectory between showings.
    ''' Each one therefore remembers its last choice independently of the other dialogs.
    ''' </summary>
    Friend WithEvents SaveFileDialog2 As SaveFileDialog
    Friend WithEvents SaveFileDialog3 As SaveFileDialog
    Friend WithEvents SaveFileDialog4 As SaveFileDialog
    Friend WithEvents OpenToolStripMenuItem As ToolStripMenuItem
    ''' <summary>
    ''' OpenFileDialog has CheckFileExists True by default, so it refuses a typed name that does not
    ''' exist. Multiselect defaults to False, so FileName holds a single path and FileNames holds a
    ''' one-element array.
    ''' </summary>
    Friend WithEvents OpenFileDialog1 As OpenFileDialog
    Friend WithEvents OpenFileDialog2 As OpenFileDialog
    Friend WithEvents OpenFileDialog3 As OpenFileDialog
    Friend WithEvents OpenFileDialog4 As OpenFileDialog
    Friend WithEvents OpenToolStripMenuItem1 As ToolStripMenuItem
    Friend WithEvents OpenToolStripMenuItem2 As ToolStripMenuItem
    Friend WithEvents OpenToolStripMenuItem3 As ToolStripMenuItem
    Friend WithEvents SplitContainer6 As SplitContainer
    Friend WithEvents FileListBox2 As Microsoft.VisualBasic.Compatibility.VB6.FileListBox
    Friend WithEvents SendToT2ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents SendToT3ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents SendToT4ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents FontsToolStripMenuItem As ToolStripMenuItem
    ''' <summary>
    ''' After ShowDialog returns OK, the dialog's Font property holds the chosen font. Its Color
    ''' property is filled in only when ShowColor is True.
    ''' </summary>
    Friend WithEvents FontDialog1 As FontDialog
    ''' <summary>
    ''' A TabControl displays one TabPage at a time. Controls on the hidden pages still exist and
    ''' keep their state. However, controls on a page that has never been shown may not have window
    ''' handles yet, so handle-dependent calls on them can behave differently until the page is
    ''' first displayed.
    ''' </summary>
    Friend WithEvents TabControl2 As TabControl
    Friend WithEvents TabPage16 As TabPage
    Friend WithEvents TabPage17 As TabPage
    Friend WithEvents TabPage18 As TabPage
    Friend WithEvents TabPage19 As TabPage
    Friend WithEvents TabPage20 As TabPage
    Friend WithEvents TabPage21 As TabPage
    Friend WithEvents TabPage22 As TabPage
    Friend WithEvents TabPage23 As TabPage
    Friend WithEvents TabPage24 As TabPage
    Friend WithEvents TabPage25 As TabPage
    Friend WithEvents TabPage26 As TabPage
    Friend WithEvents TabPage27 As TabPage
    Friend WithEvents TabPage28 As TabPage
    Friend WithEvents TabPage29 As TabPage
    Friend WithEvents TabPage30 As TabPage
    Friend WithEvents TabPage31 As TabPage
    Friend WithEvents TabPage32 As TabPage
    Friend WithEvents TabPage33 As TabPage
    Friend WithEvents TabPage34 As TabPage
    Friend WithEvents TabPage35 As TabPage
    Friend WithEvents TabPage36 As TabPage
    Friend WithEvents TabPage37 As TabPage
    Friend WithEvents TabPage38 As TabPage
    Friend WithEvents TabPage39 As TabPage
    Friend WithEvents TabPage40 As TabPage
    Friend WithEvents TabPage41 As TabPage
    Friend WithEvents TabPage42 As TabPage
    Friend WithEvents TabPage43 As TabPage
    Friend WithEvents SaveFileDialog5 As SaveFileDialog
    Friend WithEvents OpenFileDialog5 As OpenFileDialog
    ''' <summary>
    ''' RichTextBox5 through RichTextBox26 are 22 fields of the same type. Only the control each one
    ''' holds tells them apart; RichTextBox1 is declared further down, after RichTextBox28.
    ''' </summary>
    Friend WithEvents RichTextBox5 As RichTextBox
    Friend WithEvents RichTextBox6 As RichTextBox
    Friend WithEvents RichTextBox7 As RichTextBox
    Friend WithEvents RichTextBox8 As RichTextBox
    Friend WithEvents RichTextBox9 As RichTextBox
    Friend WithEvents RichTextBox10 As RichTextBox
    Friend WithEvents RichTextBox11 As RichTextBox
    Friend WithEvents RichTextBox12 As RichTextBox
    Friend WithEvents RichTextBox13 As RichTextBox
    Friend WithEvents RichTextBox14 As RichTextBox
    Friend WithEvents RichTextBox15 As RichTextBox
    Friend WithEvents RichTextBox16 As RichTextBox
    Friend WithEvents RichTextBox17 As RichTextBox
    Friend WithEvents RichTextBox18 As RichTextBox
    Friend WithEvents RichTextBox19 As RichTextBox
    Friend WithEvents RichTextBox20 As RichTextBox
    Friend WithEvents RichTextBox21 As RichTextBox
    Friend WithEvents RichTextBox22 As RichTextBox
    Friend WithEvents RichTextBox23 As RichTextBox
    Friend WithEvents RichTextBox24 As RichTextBox
    Friend WithEvents RichTextBox25 As RichTextBox
    Friend WithEvents RichTextBox26 As RichTextBox
    Friend WithEvents TabPage44 As TabPage
    Friend WithEvents TabPage45 As TabPage
    Friend WithEvents RichTextBox27 As RichTextBox
    Friend WithEvents RichTextBox28 As RichTextBox
    Friend WithEvents RichTextBox1 As RichTextBox
    Friend WithEvents ContextMenuStrip5 As ContextMenuStrip
    Friend WithEvents ToolStripMenuItem25 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem26 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem27 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem28 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem29 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem30 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem31 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem32 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem33 As ToolStripMenuItem
    Friend WithEvents TabPage46 As TabPage
    Friend WithEvents DialToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents TabPage47 As TabPage
    Friend WithEvents SaveToolStripMenuItem7 As ToolStripMenuItem
    ''' <summary>
    ''' A ToolStripComboBox hosts a ComboBox inside a menu or tool strip. Its Items, Text and
    ''' SelectedIndex behave as a ComboBox's do, and SelectedIndex is -1 when no item is selected.
    ''' </summary>
    Friend WithEvents ToolStripComboBox1 As ToolStripComboBox
    ''' <summary>
    ''' WebBrowser hosts the Internet Explorer engine and loads pages asynchronously. Document
    ''' reflects a finished page only after DocumentCompleted fires, and on a page with frames that
    ''' event can fire once per frame.
    ''' </summary>
    Friend WithEvents WebBrowser2 As WebBrowser
    Friend WithEvents WebBrowser3 As WebBrowser
    Friend WithEvents SplitContainer7 As SplitContainer
    Friend WithEvents WebBrowser7 As WebBrowser
    Friend WithEvents WebBrowser4 As WebBrowser
    Friend WithEvents WebBrowser5 As WebBrowser
    Friend WithEvents WebBrowser6 As WebBrowser
    ''' <summary>
    ''' After ShowDialog returns OK, the Color property holds the chosen color. AllowFullOpen is
    ''' True by default, so the user can open the custom-color section.
    ''' </summary>
    Friend WithEvents ColorDialog1 As ColorDialog
    Friend WithEvents DecreaddialToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents RCEToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents TabPage9 As TabPage
    Friend WithEvents RichTextBox29 As RichTextBox
    Friend WithEvents WEBREADABToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents TabPage10 As TabPage
    ''' <summary>
    ''' RichTextBox already provides Cut, Copy, Paste, SelectAll, Undo and Redo methods. CanUndo and
    ''' CanRedo report whether Undo or Redo would change anything, so menu items such as these can
    ''' be enabled or disabled from them.
    ''' </summary>
    Friend WithEvents ContextMenuStrip6 As ContextMenuStrip
    Friend WithEvents PasteToolStripMenuItem1 As ToolStripMenuItem
    Friend WithEvents CopyToolStripMenuItem1 As ToolStripMenuItem
    Friend WithEvents CutToolStripMenuItem1 As ToolStripMenuItem
    Friend WithEvents SelectallToolStripMenuItem1 As ToolStripMenuItem
    Friend WithEvents ClearToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents UndoToolStripMenuItem1 As ToolStripMenuItem
    Friend WithEvents RedoToolStripMenuItem1 As ToolStripMenuItem
    Friend WithEvents ReadToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ReadSelectToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ReadclipboardToolStripMenuItem As ToolStripMenuItem
    ''' <summary>
    ''' The numbering of ToolStripMenuItem fields continues across menus. ContextMenuStrip7 through
    ''' ContextMenuStrip17 are declared eleven in a row, each followed by ten numbered items, so an
    ''' item's number does not identify its menu; the item's Owner property does.
    ''' </summary>
    Friend WithEvents ContextMenuStrip7 As ContextMenuStrip
    Friend WithEvents ToolStripMenuItem34 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem35 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem36 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem37 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem38 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem39 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem40 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem41 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem42 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem43 As ToolStripMenuItem
    Friend WithEvents ContextMenuStrip8 As ContextMenuStrip
    Friend WithEvents ToolStripMenuItem44 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem45 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem46 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem47 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem48 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem49 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem50 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem51 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem52 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem53 As ToolStripMenuItem
    Friend WithEvents ContextMenuStrip9 As ContextMenuStrip
    Friend WithEvents ToolStripMenuItem54 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem55 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem56 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem57 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem58 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem59 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem60 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem61 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem62 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem63 As ToolStripMenuItem
    Friend WithEvents ContextMenuStrip10 As ContextMenuStrip
    Friend WithEvents ToolStripMenuItem64 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem65 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem66 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem67 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem68 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem69 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem70 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem71 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem72 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem73 As ToolStripMenuItem
    Friend WithEvents ContextMenuStrip11 As ContextMenuStrip
    Friend WithEvents ToolStripMenuItem74 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem75 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem76 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem77 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem78 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem79 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem80 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem81 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem82 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem83 As ToolStripMenuItem
    Friend WithEvents ContextMenuStrip12 As ContextMenuStrip
    Friend WithEvents ToolStripMenuItem84 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem85 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem86 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem87 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem88 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem89 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem90 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem91 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem92 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem93 As ToolStripMenuItem
    Friend WithEvents ContextMenuStrip13 As ContextMenuStrip
    Friend WithEvents ToolStripMenuItem94 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem95 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem96 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem97 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem98 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem99 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem100 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem101 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem102 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem103 As ToolStripMenuItem
    Friend WithEvents ContextMenuStrip14 As ContextMenuStrip
    Friend WithEvents ToolStripMenuItem104 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem105 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem106 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem107 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem108 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem109 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem110 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem111 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem112 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem113 As ToolStripMenuItem
    Friend WithEvents ContextMenuStrip15 As ContextMenuStrip
    Friend WithEvents ToolStripMenuItem114 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem115 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem116 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem117 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem118 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem119 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem120 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem121 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem122 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem123 As ToolStripMenuItem
    Friend WithEvents ContextMenuStrip16 As ContextMenuStrip
    Friend WithEvents ToolStripMenuItem124 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem125 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem126 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem127 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem128 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem129 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem130 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem131 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem132 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem133 As ToolStripMenuItem
    Friend WithEvents ContextMenuStrip17 As ContextMenuStrip
    Friend WithEvents ToolStripMenuItem134 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem135 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem136 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem137 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem138 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem139 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem140 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem141 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem142 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem143 As ToolStripMenuItem
    Friend WithEvents SendTextToTestmakingToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents SaveToolStripMenuItem8 As ToolStripMenuItem
    Friend WithEvents SaveAsToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents OpenToolStripMenuItem4 As ToolStripMenuItem
    Friend WithEvents NewToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents OpenFileDialog6 As OpenFileDialog
    Friend WithEvents SaveFileDialog6 As SaveFileDialog
    Friend WithEvents SendTEXTToConbinationalTestTextToolStripMenuItem As ToolStripMenuItem
    ''' <summary>
    ''' A Button raises Click on a mouse click, on Space when it has focus, and on Enter when it is
    ''' the form's AcceptButton. PerformClick raises Click from code, but only when the button can
    ''' be selected, meaning it is Visible and Enabled.
    ''' </summary>
    Friend WithEvents Button102 As Button
    Friend WithEvents Button101 As Button
    Friend WithEvents Button100 As Button
    Friend WithEvents Button95 As Button
    Friend WithEvents Button96 As Button
    Friend WithEvents Button97 As Button
    Friend WithEvents Button98 As Button
    Friend WithEvents Button99 As Button
    Friend WithEvents Button92 As Button
    Friend WithEvents Button93 As Button
    Friend WithEvents Button94 As Button
    Friend WithEvents Button86 As Button
    Friend WithEvents Button87 As Button
    Friend WithEvents Button88 As Button
    Friend WithEvents Button89 As Button
    Friend WithEvents Button90 As Button
    Friend WithEvents Button91 As Button
    Friend WithEvents Button85 As Button
    Friend WithEvents Button84 As Button
    Friend WithEvents Button83 As Button
    Friend WithEvents Button82 As Button
    Friend WithEvents Button81 As Button
    Friend WithEvents Button80 As Button
    ''' <summary>
    ''' A ToolStripTextBox raises TextChanged on every keystroke and also when code assigns its
    ''' Text, so handlers on that event run during programmatic updates as well.
    ''' </summary>
    Friend WithEvents ToolStripTextBox1 As ToolStripTextBox
    Friend WithEvents ToolStripTextBox2 As ToolStripTextBox
    ''' <summary>
    ''' SaveFileDialog7 through SaveFileDialog41 are 35 separate dialog instances. Each remembers
    ''' its own last FileName and InitialDirectory, so picking a file in one does not change what
    ''' another shows next.
    ''' </summary>
    Friend WithEvents SaveFileDialog7 As SaveFileDialog
    Friend WithEvents SaveFileDialog8 As SaveFileDialog
    Friend WithEvents SaveFileDialog9 As SaveFileDialog
    Friend WithEvents SaveFileDialog10 As SaveFileDialog
    Friend WithEvents SaveFileDialog11 As SaveFileDialog
    Friend WithEvents SaveFileDialog12 As SaveFileDialog
    Friend WithEvents SaveFileDialog13 As SaveFileDialog
    Friend WithEvents SaveFileDialog14 As SaveFileDialog
    Friend WithEvents SaveFileDialog15 As SaveFileDialog
    Friend WithEvents SaveFileDialog16 As SaveFileDialog
    Friend WithEvents SaveFileDialog17 As SaveFileDialog
    Friend WithEvents SaveFileDialog18 As SaveFileDialog
    Friend WithEvents SaveFileDialog19 As SaveFileDialog
    Friend WithEvents SaveFileDialog20 As SaveFileDialog
    Friend WithEvents SaveFileDialog21 As SaveFileDialog
    Friend WithEvents SaveFileDialog22 As SaveFileDialog
    Friend WithEvents SaveFileDialog23 As SaveFileDialog
    Friend WithEvents SaveFileDialog24 As SaveFileDialog
    Friend WithEvents SaveFileDialog25 As SaveFileDialog
    Friend WithEvents SaveFileDialog26 As SaveFileDialog
    Friend WithEvents SaveFileDialog27 As SaveFileDialog
    Friend WithEvents SaveFileDialog28 As SaveFileDialog
    Friend WithEvents SaveFileDialog29 As SaveFileDialog
    Friend WithEvents SaveFileDialog30 As SaveFileDialog
    Friend WithEvents SaveFileDialog31 As SaveFileDialog
    Friend WithEvents SaveFileDialog32 As SaveFileDialog
    Friend WithEvents SaveFileDialog33 As SaveFileDialog
    Friend WithEvents SaveFileDialog34 As SaveFileDialog
    Friend WithEvents SaveFileDialog35 As SaveFileDialog
    Friend WithEvents SaveFileDialog36 As SaveFileDialog
    Friend WithEvents SaveFileDialog37 As SaveFileDialog
    Friend WithEvents SaveFileDialog38 As SaveFileDialog
    Friend WithEvents SaveFileDialog39 As SaveFileDialog
    Friend WithEvents SaveFileDialog40 As SaveFileDialog
    Friend WithEvents SaveFileDialog41 As SaveFileDialog
    Friend WithEvents NEWToolStripMenuItem1 As ToolStripMenuItem
    Friend WithEvents NewToolStripMenuItem2 As ToolStripMenuItem
    Friend WithEvents NEWToolStripMenuItem3 As ToolStripMenuItem
    Friend WithEvents TabPage8 As TabPage
    Friend WithEvents Button78 As Button
    ''' <summary>
    ''' TextBox.MaxLength, which is 32,767 by default, limits only what the user types. Code that
    ''' assigns Text can store a longer string.
    ''' </summary>
    Friend WithEvents TextBox1 As TextBox
    Friend WithEvents Button71 As Button
    Friend WithEvents Button70 As Button
    Friend WithEvents TabPage7 As TabPage
    Friend WithEvents Button145 As Button
    Friend WithEvents Button144 As Button
    Friend WithEvents Button143 As Button
    Friend WithEvents Button142 As Button
    Friend WithEvents Button141 As Button
    Friend WithEvents Button140 As Button
    Friend WithEvents Button139 As Button
    Friend WithEvents Button138 As Button
    Friend WithEvents Button137 As Button
    Friend WithEvents Button136 As Button
    Friend WithEvents Button135 As Button
    Friend WithEvents Button134 As Button
    Friend WithEvents Button133 As Button
    Friend WithEvents Button132 As Button
    Friend WithEvents Button131 As Button
    Friend WithEvents Button130 As Button
    Friend WithEvents Button106 As Button
    Friend WithEvents Button107 As Button
    Friend WithEvents Button108 As Button
    Friend WithEvents Button109 As Button
    Friend WithEvents Button110 As Button
    Friend WithEvents Button111 As Button
    Friend WithEvents Button112 As Button
    Friend WithEvents Button113 As Button
    Friend WithEvents Button114 As Button
    Friend WithEvents Button115 As Button
    Friend WithEvents Button116 As Button
    Friend WithEvents Button117 As Button
    Friend WithEvents Button118 As Button
    Friend WithEvents Button119 As Button
    Friend WithEvents Button120 As Button
    Friend WithEvents Button121 As Button
    Friend WithEvents Button122 As Button
    Friend WithEvents Button123 As Button
    Friend WithEvents Button124 As Button
    Friend WithEvents Button125 As Button
    Friend WithEvents Button126 As Button
    Friend WithEvents Button127 As Button
    Friend WithEvents Button128 As Button
    Friend WithEvents Button129 As Button
    Friend WithEvents TabPage6 As TabPage
    ''' <summary>
    ''' CheckBox raises CheckedChanged whenever Checked changes, whether the user clicks it or code
    ''' sets it. Handlers on that event therefore also run while code is restoring checkbox states.
    ''' </summary>
    Friend WithEvents CheckBox7 As CheckBox
    Friend WithEvents CheckBox6 As CheckBox
    Friend WithEvents CheckBox5 As CheckBox
    ''' <summary>
    ''' A user can move an HScrollBar only as far as Maximum - LargeChange + 1, but code can set
    ''' Value up to Maximum. With the defaults of Minimum 0, Maximum 100 and LargeChange 10, the
    ''' user can reach 91 at most, and code can reach 100.
    ''' </summary>
    Friend WithEvents HScrollBar3 As HScrollBar
    Friend WithEvents CheckBox4 As CheckBox
    Friend WithEvents CheckBox3 As CheckBox
    Friend WithEvents CheckBox2 As CheckBox
    Friend WithEvents CheckBox1 As CheckBox
    ''' <summary>
    ''' ComboBox raises SelectedIndexChanged both for user picks and for code that sets
    ''' SelectedIndex. With the DropDown style, the user can type text that matches no item, so Text
    ''' and SelectedItem can disagree.
    ''' </summary>
    Friend WithEvents ComboBox3 As ComboBox
    Friend WithEvents TabPage5 As TabPage
    Friend WithEvents Button105 As Button
    Friend WithEvents Button104 As Button
    Friend WithEvents Button103 As Button
    Friend WithEvents Button44 As Button
    Friend WithEvents TabPage4 As TabPage
    Friend WithEvents Button77 As Button
    Friend WithEvents Button63 As Button
    Friend WithEvents HScrollBar4 As HScrollBar
    Friend WithEvents ComboBox1 As ComboBox
    Friend WithEvents Button11 As Button
    Friend WithEvents Button10 As Button
    Friend WithEvents Button9 As Button
    Friend WithEvents Button7 As Button
    Friend WithEvents Button6 As Button
    Friend WithEvents Button5 As Button
    Friend WithEvents Button4 As Button
    Friend WithEvents Button3 As Button
    Friend WithEvents Button2 As Button
    Friend WithEvents TabPage3 As TabPage
    Friend WithEvents TabPage2 As TabPage
    Friend WithEvents Button79 As Button
    Friend WithEvents Button147 As Button
    Friend WithEvents Button150 As Button
    Friend WithEvents Button148 As Button
    ''' <summary>
    ''' A timer raises nothing until it is enabled, either by setting Enabled to True or by calling
    ''' Start. Its Interval is in milliseconds, so 1000 means one event per second.
    ''' </summary>
    Friend WithEvents Timer1 As Timer
    Friend WithEvents Button149 As Button
    Friend WithEvents TextBox3 As TextBox
    Friend WithEvents TextBox2 As TextBox
    Friend WithEvents Button151 As Button
    Friend WithEvents Button152 As Button
    Friend WithEvents Timer2 As Timer
    Friend WithEvents CheckBox8 As CheckBox
    Friend WithEvents RichTextBox42 As RichTextBox
    Friend WithEvents SaveFileDialog42 As SaveFileDialog
    Friend WithEvents Button153 As Button
    Friend WithEvents Button154 As Button
    Friend WithEvents DdtpToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents DdtcopyToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ToolStripTextBox3 As ToolStripTextBox
    Friend WithEvents Button155 As Button
    Friend WithEvents Button156 As Button
    Friend WithEvents TabPage11 As TabPage
    Friend WithEvents RichTextBox43 As RichTextBox
    Friend WithEvents CheckBox9 As CheckBox
    Friend WithEvents CheckBox10 As CheckBox
    Friend WithEvents SaveFileDialog43 As SaveFileDialog
    Friend WithEvents Button157 As Button
    Friend WithEvents ToolStripMenuItem144 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem145 As ToolStripMenuItem
    Friend WithEvents TabPage12 As TabPage
    Friend WithEvents RichTextBox44 As RichTextBox
    Friend WithEvents ComboBox4 As ComboBox
    Friend WithEvents OpenToolStripMenuItem5 As ToolStripMenuItem
    Friend WithEvents NewToolStripMenuItem4 As ToolStripMenuItem
    Friend WithEvents Button158 As Button
    Friend WithEvents Button159 As Button
    Friend WithEvents Button160 As Button
    Friend WithEvents Button161 As Button
    Friend WithEvents Button162 As Button
    Friend WithEvents Button163 As Button
    Friend WithEvents Button164 As Button
    Friend WithEvents Button165 As Button
    Friend WithEvents Button166 As Button
    Friend WithEvents Button167 As Button
    Friend WithEvents Button168 As Button
    Friend WithEvents Button169 As Button
    Friend WithEvents Button170 As Button
    Friend WithEvents SelectedtoMP3ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents Button171 As Button
    ''' <summary>
    ''' VB identifiers may contain any Unicode letters, so this and the other menu fields with
    ''' non-Latin names are ordinary fields. They are referenced exactly as they are spelled,
    ''' including in Handles clauses.
    ''' </summary>
    Friend WithEvents 快速阅读ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ReplaceallallToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ContextMenuStrip19 As ContextMenuStrip
    Friend WithEvents PasteToolStripMenuItem2 As ToolStripMenuItem
    Friend WithEvents CopyToolStripMenuItem2 As ToolStripMenuItem
    Friend WithEvents CutToolStripMenuItem2 As ToolStripMenuItem
    Friend WithEvents 古滕堡电子书ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents 同反词库ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents 免费词典ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents 清空所有网页ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents 复制到字典ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents Button172 As Button
    Friend WithEvents SplitContainer19 As SplitContainer
    Friend WithEvents TabControl3 As TabControl
    Friend WithEvents Button177 As Button
    Friend WithEvents 清理内存ToolStripMenuItem As ToolStripMenuItem
    ''' <summary>
    ''' In nested SplitContainers, each level adds its own splitter. A control placed in a panel
    ''' follows that panel's size only if it is docked or anchored to it.
    ''' </summary>
    Friend WithEvents SplitContainer8 As SplitContainer
    Friend WithEvents SplitContainer9 As SplitContainer
    Friend WithEvents SplitContainer10 As SplitContainer
    Friend WithEvents RichTextBox30 As RichTextBox
    Friend WithEvents SplitContainer11 As SplitContainer
    Friend WithEvents RichTextBox31 As RichTextBox
    Friend WithEvents SplitContainer12 As SplitContainer
    Friend WithEvents RichTextBox32 As RichTextBox
    Friend WithEvents SplitContainer13 As SplitContainer
    Friend WithEvents RichTextBox33 As RichTextBox
    Friend WithEvents RichTextBox34 As RichTextBox
    Friend WithEvents SplitContainer14 As SplitContainer
    Friend WithEvents RichTextBox35 As RichTextBox
    Friend WithEvents SplitContainer15 As SplitContainer
    Friend WithEvents RichTextBox36 As RichTextBox
    Friend WithEvents SplitContainer16 As SplitContainer
    Friend WithEvents RichTextBox37 As RichTextBox
    Friend WithEvents SplitContainer17 As SplitContainer
    Friend WithEvents RichTextBox38 As RichTextBox
    Friend WithEvents RichTextBox39 As RichTextBox
    Friend WithEvents SplitContainer18 As SplitContainer
    Friend WithEvents RichTextBox40 As RichTextBox
    Friend WithEvents RichTextBox41 As RichTextBox
    Friend WithEvents Button69 As Button
    Friend WithEvents Button68 As Button
    Friend WithEvents Button67 As Button
    Friend WithEvents Button66 As Button
    Friend WithEvents Button65 As Button
    Friend WithEvents Button64 As Button
    ''' <summary>
    ''' Timer1, Timer3, Timer4, Timer5, Timer7, Timer8, Timer9 and Timer10 each have an Assign
    ''' setter below; Timer2 and Timer6 do not. SaveFileDialog44, PageSetupDialog1, PrintDialog1,
    ''' ToolTip1, ContextMenuStrip20 and ContextMenuStrip25 are the other fields with setters.
    ''' </summary>
    Friend WithEvents Timer3 As Timer
    Friend WithEvents ToolStripTextBox4 As ToolStripTextBox
    Friend WithEvents Button185 As Button
    Friend WithEvents Button186 As Button
    Friend WithEvents SeToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ToolStripTextBox5 As ToolStripTextBox
    Friend WithEvents TopmostToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents TextBox4 As TextBox
    Friend WithEvents RichTextBox46 As RichTextBox
    Friend WithEvents Button190 As Button
    Friend WithEvents Button191 As Button
    Friend WithEvents TabPage55 As TabPage
    Friend WithEvents TextBox6 As TextBox
    ''' <summary>
    ''' A ListBox stores its Items as Objects and displays each item's ToString. SelectedIndex is -1
    ''' when nothing is selected, so reading Items(SelectedIndex) without checking it throws
    ''' ArgumentOutOfRangeException.
    ''' </summary>
    Friend WithEvents ListBox1 As ListBox
    Friend WithEvents Label3 As Label
    Friend WithEvents TextBox5 As TextBox
    Friend WithEvents Button194 As Button
    Friend WithEvents ContextMenuStrip20 As ContextMenuStrip
    Friend WithEvents ToolStripMenuItem146 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem147 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem148 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem149 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem150 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem151 As ToolStripMenuItem
    Friend WithEvents Button192 As Button
    Friend WithEvents SplitContainer21 As SplitContainer
    Friend WithEvents Button193 As Button
    Friend WithEvents TabPage56 As TabPage
    Friend WithEvents CheckBox16 As CheckBox
    Friend WithEvents CheckBox15 As CheckBox
    Friend WithEvents Label7 As Label
    Friend WithEvents Button205 As Button
    Friend WithEvents TextBox13 As TextBox
    Friend WithEvents Label6 As Label
    Friend WithEvents Button204 As Button
    Friend WithEvents Label5 As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents Button203 As Button
    Friend WithEvents Button202 As Button
    Friend WithEvents Button201 As Button
    Friend WithEvents Button200 As Button
    Friend WithEvents Button199 As Button
    Friend WithEvents TextBox12 As TextBox
    Friend WithEvents TextBox11 As TextBox
    Friend WithEvents TextBox10 As TextBox
    Friend WithEvents TextBox9 As TextBox
    Friend WithEvents TextBox8 As TextBox
    Friend WithEvents Button198 As Button
    Friend WithEvents Button197 As Button
    Friend WithEvents Button196 As Button
    Friend WithEvents Button195 As Button
    Friend WithEvents ListBox2 As ListBox
    Friend WithEvents TextBox7 As TextBox
    Friend WithEvents RichTextBox47 As RichTextBox
    Friend WithEvents Button208 As Button
    Friend WithEvents CheckBox17 As CheckBox
    Friend WithEvents Timer4 As Timer
    Friend WithEvents Button209 As Button
    Friend WithEvents ContextMenuStrip21 As ContextMenuStrip
    Friend WithEvents ToolStripMenuItem152 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem153 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem154 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem155 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem156 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem157 As ToolStripMenuItem
    Friend WithEvents SplitContainer22 As SplitContainer
    Friend WithEvents SplittextToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents Part01ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents Part02ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents Part03ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents Part04ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents Part05ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents Part06ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents Part07ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents Part08ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents Part09ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents Part10ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents Button210 As Button
    Friend WithEvents Button211 As Button
    Friend WithEvents Label8 As Label
    Friend WithEvents SplitContainer23 As SplitContainer
    Friend WithEvents Button212 As Button
    Friend WithEvents CheckBox18 As CheckBox
    ''' <summary>
    ''' On an HScrollBar, Scroll fires repeatedly while the thumb is dragged. ValueChanged fires on
    ''' every change to Value, including changes made by code.
    ''' </summary>
    Friend WithEvents HScrollBar6 As HScrollBar
    Friend WithEvents Label9 As Label
    Friend WithEvents Timer5 As Timer
    Friend WithEvents Label10 As Label
    Friend WithEvents HScrollBar2 As HScrollBar
    Friend WithEvents Button217 As Button
    Friend WithEvents Button216 As Button
    Friend WithEvents Button215 As Button
    Friend WithEvents Button214 As Button
    Friend WithEvents Button213 As Button
    Friend WithEvents ComboBox2 As ComboBox
    Friend WithEvents Button220 As Button
    Friend WithEvents Button221 As Button
    Friend WithEvents CheckBox19 As CheckBox
    Friend WithEvents CheckBox20 As CheckBox
    Friend WithEvents PasteToolStripMenuItem3 As ToolStripMenuItem
    Friend WithEvents CheckBox21 As CheckBox
    Friend WithEvents DictionaryToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents CheckBox22 As CheckBox
    Friend WithEvents ReadToolStripMenuItem2 As ToolStripMenuItem
    Friend WithEvents ReadfromToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ReadselectedToolStripMenuItem1 As ToolStripMenuItem
    Friend WithEvents ReadcopyToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents Button242 As Button
    ''' <summary>
    ''' One ToolTip instance serves many controls. SetToolTip(control, text) stores a text for each
    ''' control, passing Nothing as the text removes it, and setting Active to False suppresses all
    ''' of this instance's tips at once.
    ''' </summary>
    Friend WithEvents ToolTip1 As ToolTip
    Friend WithEvents Label13 As Label
    Friend WithEvents Timer6 As Timer
    Friend WithEvents HScrollBar9 As HScrollBar
    Friend WithEvents Label15 As Label
    Friend WithEvents HScrollBar8 As HScrollBar
    Friend WithEvents Label14 As Label
    Friend WithEvents RepeatToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents Button243 As Button
    Friend WithEvents Button244 As Button
    Friend WithEvents Button245 As Button
    Friend WithEvents ContextMenuStrip23 As ContextMenuStrip
    Friend WithEvents ReadToolStripMenuItem3 As ToolStripMenuItem
    Friend WithEvents ReadselectedToolStripMenuItem2 As ToolStripMenuItem
    Friend WithEvents ReadfromToolStripMenuItem1 As ToolStripMenuItem
    Friend WithEvents ReadclipboardToolStripMenuItem1 As ToolStripMenuItem
    Friend WithEvents ReadsentenceToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents RepeatToolStripMenuItem1 As ToolStripMenuItem
    Friend WithEvents StopToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents PauseToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents RichTextBox49 As RichTextBox
    Friend WithEvents ContextMenuStrip25 As ContextMenuStrip
    Friend WithEvents ToolStripMenuItem158 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem159 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem160 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem161 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem162 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem163 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem164 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem165 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem166 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem167 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem168 As ToolStripMenuItem
    Friend WithEvents Button247 As Button
    Friend WithEvents Button246 As Button
    Friend WithEvents Fudu2ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents Fudu3ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents Button248 As Button
    Friend WithEvents Button250 As Button
    Friend WithEvents Button249 As Button
    Friend WithEvents Button251 As Button
    Friend WithEvents RichTextBox50 As RichTextBox
    Friend WithEvents Button254 As Button
    Friend WithEvents Button253 As Button
    Friend WithEvents Button252 As Button
    Friend WithEvents ContextMenuStrip26 As ContextMenuStrip
    Friend WithEvents Bb61ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents Bb222ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents 单词筛选ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents MextwordToolStripMenuItem As ToolStripMenuItem
    ''' <summary>
    ''' Assigning Url or DocumentText, or calling Navigate, replaces the loaded page. Reading
    ''' Document before DocumentCompleted fires can return the previous page or a partly loaded one.
    ''' </summary>
    Friend WithEvents WebBrowser1 As WebBrowser
    Friend WithEvents NewlearnToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents SelectredToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents PrintToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents PrintviewToolStripMenuItem As ToolStripMenuItem
    ''' <summary>
    ''' PageSetupDialog.ShowDialog throws ArgumentException when Document, PageSettings and
    ''' PrinterSettings are all Nothing.
    ''' </summary>
    Friend WithEvents PageSetupDialog1 As PageSetupDialog
    Friend WithEvents PrintPreviewDialog1 As PrintPreviewDialog
    Friend WithEvents PrintDialog1 As PrintDialog
    ''' <summary>
    ''' PrintDocument draws nothing itself. Print raises PrintPage once for each page, and a handler
    ''' must draw that page and set e.HasMorePages to True to get another. PrintPreviewDialog and
    ''' PrintDialog work on whatever PrintDocument is assigned to their Document property.
    ''' </summary>
    Friend WithEvents PrintDocument1 As Printing.PrintDocument
    Friend WithEvents RichTextBox51 As RichTextBox
    Friend WithEvents PrintToolStripMenuItem1 As ToolStripMenuItem
    Friend WithEvents PintviewToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents 载入原版字典ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents Button279 As Button
    Friend WithEvents Button281 As Button
    Friend WithEvents LookupToolStripMenuItem1 As ToolStripMenuItem
    Friend WithEvents Button282 As Button
    Friend WithEvents RichTextBox52 As RichTextBox
    Friend WithEvents TestmakeToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents RolessetToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents Button218 As Button
    Friend WithEvents Button76 As Button
    Friend WithEvents RichTextBox53 As RichTextBox
    Friend WithEvents Button286 As Button
    Friend WithEvents Button288 As Button
    Friend WithEvents Label11 As Label
    Friend WithEvents 窗口恢复ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents WebbigToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents Button74 As Button
    Friend WithEvents TrackingToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents PrevtestmakeToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents FixitToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents Button75 As Button
    Friend WithEvents Button291 As Button
    Friend WithEvents ToolStripMenuItem169 As ToolStripMenuItem
    Friend WithEvents Clear110ToolStripMenuItem As ToolStripMenuItem
    ''' <summary>
    ''' OpenFileDialog33 and SaveFileDialog44 are separate from the numbered runs above.
    ''' SaveFileDialog44 is the only SaveFileDialog with an Assign setter.
    ''' </summary>
    Friend WithEvents OpenFileDialog33 As OpenFileDialog
    Friend WithEvents SaveFileDialog44 As SaveFileDialog
    Friend WithEvents Label19 As Label
    Friend WithEvents Label18 As Label
    Friend WithEvents Label17 As Label
    Friend WithEvents Timer7 As Timer
    Friend WithEvents Label20 As Label
    Friend WithEvents ComboBox6 As ComboBox
    Friend WithEvents Timer8 As Timer
    Friend WithEvents Timer9 As Timer
    Friend WithEvents Timer10 As Timer
    Friend WithEvents 试卷窗口ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents 发送到试卷窗口ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents CheckBox25 As CheckBox
    Friend WithEvents CheckBox26 As CheckBox
    Friend WithEvents 角色设置ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents 插入角色ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents CheckBox27 As CheckBox
    ''' <summary>
    ''' ContextMenuStrip27 is followed by six numbered items, 170 through 175, and
    ''' ContextMenuStrip29 by seven, 176 through 182. The strips here are not all the same size.
    ''' </summary>
    Friend WithEvents ContextMenuStrip27 As ContextMenuStrip
    Friend WithEvents ToolStripMenuItem170 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem171 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem172 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem173 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem174 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem175 As ToolStripMenuItem
    Friend WithEvents Button294 As Button
    Friend WithEvents Button295 As Button
    Friend WithEvents Button296 As Button
    Friend WithEvents CheckBox28 As CheckBox
    Friend WithEvents CheckBox29 As CheckBox
    Friend WithEvents RichTextBox54 As RichTextBox
    Friend WithEvents MaketestToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents 角色设置ToolStripMenuItem1 As ToolStripMenuItem
    Friend WithEvents Button299 As Button
    Friend WithEvents TosentenceToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ComtosentenceToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents NetwordsToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents Button301 As Button
    Friend WithEvents Networdsfind1ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents Networdsfind2ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents SplitContainer26 As SplitContainer
    Friend WithEvents RichTextBox55 As RichTextBox
    Friend WithEvents SplitContainer27 As SplitContainer
    Friend WithEvents RichTextBox56 As RichTextBox
    Friend WithEvents ContextMenuStrip28 As ContextMenuStrip
    Friend WithEvents CopyToolStripMenuItem5 As ToolStripMenuItem
    Friend WithEvents CutToolStripMenuItem5 As ToolStripMenuItem
    Friend WithEvents PasteToolStripMenuItem5 As ToolStripMenuItem
    Friend WithEvents SelectallToolStripMenuItem4 As ToolStripMenuItem
    Friend WithEvents ClearToolStripMenuItem2 As ToolStripMenuItem
    Friend WithEvents UndoToolStripMenuItem3 As ToolStripMenuItem
    Friend WithEvents RedoToolStripMenuItem3 As ToolStripMenuItem
    Friend WithEvents ContextMenuStrip29 As ContextMenuStrip
    Friend WithEvents ToolStripMenuItem176 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem177 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem178 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem179 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem180 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem181 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem182 As ToolStripMenuItem
    Friend WithEvents Label21 As Label
    Friend WithEvents SplitContainer28 As SplitContainer
    Friend WithEvents CheckBox30 As CheckBox
    Friend WithEvents CheckBox31 As CheckBox
    Friend WithEvents RichTextBox58 As RichTextBox
    Friend WithEvents TabPage14 As TabPage
    Friend WithEvents WebBrowser8 As WebBrowser
    Friend WithEvents FinddictToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ShaishutodictToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents TextBox14 As TextBox
    Friend WithEvents TextBox15 As TextBox
    ''' <summary>
    ''' This strip is the only one here followed by a ToolStripComboBox. A ToolStripComboBox raises
    ''' SelectedIndexChanged like a ComboBox does, even while it is hosted in a menu.
    ''' </summary>
    Friend WithEvents ContextMenuStrip30 As ContextMenuStrip
    Friend WithEvents ToolStripComboBox2 As ToolStripComboBox
    Friend WithEvents ToolStripMenuItem183 As ToolStripMenuItem
    Friend WithEvents PasteToolStripMenuItem6 As ToolStripMenuItem
    Friend WithEvents TextBox16 As TextBox
    Friend WithEvents NetwordsonlineToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents StopToolStripMenuItem1 As ToolStripMenuItem
    ''' <summary>
    ''' This is the last control field. Like the others, it starts as Nothing, and reading its
    ''' properties before it is assigned throws NullReferenceException.
    ''' </summary>
    Friend WithEvents CptofindnetwordToolStripMenuItem As ToolStripMenuItem

    ''' <summary>
    ''' SetProcessWorkingSetSize from kernel32. Passing -1 for both sizes asks Windows to take as
    ''' many pages as it can out of this process's working set. Those pages are not freed: they
    ''' fault back in the next time they are touched. Working-set figures drop, but private bytes
    ''' and the managed heap stay the same size. Both sizes are declared as pointer-sized IntPtr, as the
    ''' native sizes are, so -1 stays -1 in a 64-bit process. The call
    ''' returns zero on failure. A VB Declare statement sets SetLastError, so
    ''' System.Runtime.InteropServices.Marshal.GetLastWin32Error gives the reason when read
    ''' right after the call. The process handle passed in needs PROCESS_SET_QUOTA access; the
    ''' current process's own handle has it.
    ''' </summary>
    Private Declare Function SetProcessWorkingSetSize Lib "kernel32.dll" (ByVal process As IntPtr, ByVal minimumWorkingSetSize As IntPtr, ByVal maximumWorkingSetSize As IntPtr) As Integer

    ''' <summary>
    ''' The container that Form1.ComponentHelpers.vb's GetComponents hands to the menus, timers and tool tip.
    ''' </summary>
    Private Function RetrieveComponents() As System.ComponentModel.IContainer
        ' Returns the same container reference, not a copy. Disposing it through the returned
        ' reference disposes it for the form too, and when the field is unassigned the caller
        ' receives Nothing.
        Return components
    End Function

    ''' <summary>
    ''' Because the field is WithEvents, this assignment removes the Handles-clause handlers from
    ''' the previous menu and attaches them to value. The previous menu is not disposed, and any
    ''' control whose ContextMenuStrip property still points at it keeps showing that old menu.
    ''' </summary>
    Private Sub AssignContextMenuStrip25(ByVal value As ContextMenuStrip)
        ContextMenuStrip25 = value
    End Sub

    ''' <summary>
    ''' Passing Nothing leaves the field empty with no Handles handlers attached, so later code that
    ''' reads ContextMenuStrip20 gets Nothing. Passing a menu attaches the handlers to it.
    ''' </summary>
    Private Sub AssignContextMenuStrip20(ByVal value As ContextMenuStrip)
        ContextMenuStrip20 = value
    End Sub

    ''' <summary>
    ''' Texts registered with SetToolTip belong to the ToolTip instance that stored them. The new
    ''' ToolTip starts with none of the old one's texts, and the old instance keeps showing its own
    ''' texts until it is deactivated or disposed.
    ''' </summary>
    Private Sub AssignToolTip1(ByVal value As ToolTip)
        ToolTip1 = value
    End Sub

    ''' <summary>
    ''' Only the field changes here. A freshly assigned dialog carries none of the old one's
    ''' Document, PageSettings or PrinterSettings, and its ShowDialog throws until one of them is
    ''' set.
    ''' </summary>
    Private Sub AssignPageSetupDialog1(ByVal value As PageSetupDialog)
        PageSetupDialog1 = value
    End Sub

    ''' <summary>
    ''' Printer choices made in the previous PrintDialog stay with that object's PrinterSettings.
    ''' The new dialog shows whatever settings it was given before this call.
    ''' </summary>
    Private Sub AssignPrintDialog1(ByVal value As PrintDialog)
        PrintDialog1 = value
    End Sub

    ''' <summary>
    ''' The newly assigned dialog brings its own FileName, Filter and InitialDirectory. The last
    ''' file chosen in the previous instance is not carried over.
    ''' </summary>
    Private Sub AssignSaveFileDialog44(ByVal value As SaveFileDialog)
        SaveFileDialog44 = value
    End Sub

    ''' <summary>
    ''' The replaced timer is not stopped by this assignment. If it is still enabled, it keeps
    ''' running and raising events, but WithEvents has detached its Handles handlers, so those ticks
    ''' reach no handler here.
    ''' </summary>
    Private Sub AssignTimer3(ByVal value As Timer)
        Timer3 = value
    End Sub

    ''' <summary>
    ''' The new timer keeps its own Enabled and Interval values. If it arrives already enabled, its
    ''' Handles handlers start receiving ticks as soon as this assignment attaches them.
    ''' </summary>
    Private Sub AssignTimer4(ByVal value As Timer)
        Timer4 = value
    End Sub

    ''' <summary>
    ''' Assigning the instance the field already holds removes its Handles handlers and adds them
    ''' back. Each handler ends up attached once, so a repeated call does not double the handler
    ''' calls.
    ''' </summary>
    Private Sub AssignTimer5(ByVal value As Timer)
        Timer5 = value
    End Sub

    ''' <summary>
    ''' Passing Nothing empties the field. A later Timer1.Start or any Timer1 property access then
    ''' throws NullReferenceException.
    ''' </summary>
    Private Sub AssignTimer1(ByVal value As Timer)
        Timer1 = value
    End Sub

    ''' <summary>
    ''' The parameter is ByVal, which for a reference type copies only the reference. The caller and
    ''' the field therefore share one Timer object, and a change made through either is seen by
    ''' both.
    ''' </summary>
    Private Sub AssignTimer7(ByVal value As Timer)
        Timer7 = value
    End Sub

    ''' <summary>
    ''' Nothing about value is checked, so a timer in any state is stored exactly as given, whatever
    ''' its Interval or Enabled setting.
    ''' </summary>
    Private Sub AssignTimer8(ByVal value As Timer)
        Timer8 = value
    End Sub

    ''' <summary>
    ''' These setters are Private and can be called only from Form1's own members. The fields they
    ''' set are Friend, so code elsewhere in the assembly can also assign those fields directly,
    ''' with the same handler rewiring.
    ''' </summary>
    Private Sub AssignTimer9(ByVal value As Timer)
        Timer9 = value
    End Sub

    ''' <summary>
    ''' WithEvents moves only Handles-clause handlers to the new timer. Handlers added to the old
    ''' timer with AddHandler stay on the old object, and the old timer's Interval and Enabled state
    ''' are not transferred.
    ''' </summary>
    Private Sub AssignTimer10(ByVal value As Timer)
        Timer10 = value
    End Sub
End Class
