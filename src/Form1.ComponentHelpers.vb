Imports System.ComponentModel
Imports System.Runtime.CompilerServices

Partial Public Class Form1
    Inherits Form

    ''' <summary>
    ''' Every helper here takes the form and the component as Object and casts them back. A wrong
    ''' argument therefore fails only at run time, with an InvalidCastException, and never at
    ''' compile time. NoInlining keeps each helper as its own call frame, so it shows by name in
    ''' stack traces; without the attribute the JIT may fold it into the caller.
    ''' </summary>
    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetPasteToolStripMenuItem3(e As Object, o As Object)
        ' DirectCast does no conversion, so e must be a Form1 or a subclass and o must be a
        ' ToolStripMenuItem. Passing Nothing for o is not an error and leaves the field holding
        ' Nothing.
        DirectCast(e, Form1).PasteToolStripMenuItem3 = DirectCast(o, ToolStripMenuItem)
    End Sub

    ''' <summary>
    ''' Nothing here reads or checks what DictionaryToolStripMenuItem held before the call, so a
    ''' second call simply stores its item in place of the first.
    ''' </summary>
    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetDictionaryToolStripMenuItem(e As Object, o As Object)
        ' A ToolStripSeparator or ToolStripButton is a ToolStripItem but not a ToolStripMenuItem,
        ' so passing either one here throws InvalidCastException.
        DirectCast(e, Form1).DictionaryToolStripMenuItem = DirectCast(o, ToolStripMenuItem)
    End Sub

    ''' <summary>
    ''' If e is Nothing, DirectCast yields Nothing instead of failing, and the member access on it
    ''' then throws NullReferenceException, so o is never stored.
    ''' </summary>
    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetToolStripMenuItem169(e As Object, o As Object)
        ' The cast on o checks the object's run-time type without converting it, so any class
        ' derived from ToolStripMenuItem is accepted as it is.
        DirectCast(e, Form1).ToolStripMenuItem169 = DirectCast(o, ToolStripMenuItem)
    End Sub

    ''' <summary>
    ''' Form1Tests expects RichTextBox49, once the form is built at startup, to carry
    ''' ContextMenuStrip25 as its ContextMenuStrip.
    ''' </summary>
    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetRichTextBox49(e As Object, o As Object)
        ' A TextBox shares TextBoxBase with RichTextBox but is not one, so passing a TextBox here
        ' throws InvalidCastException.
        DirectCast(e, Form1).RichTextBox49 = DirectCast(o, RichTextBox)
    End Sub

    ''' <summary>
    ''' Unlike the plain field setters, this one hands the menu to AssignContextMenuStrip25, so
    ''' whatever that method does on assignment happens here too. Writing the field directly would
    ''' skip it.
    ''' </summary>
    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetContextMenuStrip25(e As Object, o As Object)
        ' Form1Tests expects the strip stored through this route to hold ToolStripMenuItem158
        ' through ToolStripMenuItem168 as its Items, eleven entries in exactly that order.
        DirectCast(e, Form1).AssignContextMenuStrip25(DirectCast(o, ContextMenuStrip))
    End Sub

    ''' <summary>
    ''' The eleven setters from here to SetToolStripMenuItem168 each store one member, and the
    ''' numbers in their names follow the order Form1Tests expects on ContextMenuStrip25.
    ''' </summary>
    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetToolStripMenuItem158(e As Object, o As Object)
        ' All eleven casts accept any ToolStripMenuItem, so an argument swapped between two of
        ' these setters raises no error here.
        DirectCast(e, Form1).ToolStripMenuItem158 = DirectCast(o, ToolStripMenuItem)
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetToolStripMenuItem159(e As Object, o As Object)
        DirectCast(e, Form1).ToolStripMenuItem159 = DirectCast(o, ToolStripMenuItem)
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetToolStripMenuItem160(e As Object, o As Object)
        DirectCast(e, Form1).ToolStripMenuItem160 = DirectCast(o, ToolStripMenuItem)
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetToolStripMenuItem161(e As Object, o As Object)
        DirectCast(e, Form1).ToolStripMenuItem161 = DirectCast(o, ToolStripMenuItem)
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetToolStripMenuItem162(e As Object, o As Object)
        DirectCast(e, Form1).ToolStripMenuItem162 = DirectCast(o, ToolStripMenuItem)
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetToolStripMenuItem163(e As Object, o As Object)
        DirectCast(e, Form1).ToolStripMenuItem163 = DirectCast(o, ToolStripMenuItem)
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetToolStripMenuItem164(e As Object, o As Object)
        DirectCast(e, Form1).ToolStripMenuItem164 = DirectCast(o, ToolStripMenuItem)
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetToolStripMenuItem165(e As Object, o As Object)
        DirectCast(e, Form1).ToolStripMenuItem165 = DirectCast(o, ToolStripMenuItem)
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetToolStripMenuItem166(e As Object, o As Object)
        DirectCast(e, Form1).ToolStripMenuItem166 = DirectCast(o, ToolStripMenuItem)
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetToolStripMenuItem167(e As Object, o As Object)
        DirectCast(e, Form1).ToolStripMenuItem167 = DirectCast(o, ToolStripMenuItem)
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetToolStripMenuItem168(e As Object, o As Object)
        ' ToolStripMenuItem168 is the last of the eleven, and Form1Tests expects it as the final
        ' entry of ContextMenuStrip25.Items.
        DirectCast(e, Form1).ToolStripMenuItem168 = DirectCast(o, ToolStripMenuItem)
    End Sub

    ''' <summary>
    ''' Form1Tests ties no context menu to RichTextBox51, unlike RichTextBox49 and RichTextBox53.
    ''' </summary>
    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetRichTextBox51(e As Object, o As Object)
        DirectCast(e, Form1).RichTextBox51 = DirectCast(o, RichTextBox)
    End Sub

    ''' <summary>
    ''' The timer is stored through AssignTimer3 rather than by a field write, and the other seven
    ''' timers below follow the same route.
    ''' </summary>
    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetTimer3(e As Object, o As Object)
        ' Form1Tests expects all eight timers, Timer1, Timer3 to Timer5 and Timer7 to Timer10, to
        ' be non-null after startup and listed in the container that GetComponents returns.
        DirectCast(e, Form1).AssignTimer3(DirectCast(o, Timer))
    End Sub

    ''' <summary>
    ''' Form1Tests expects this strip to be RichTextBox53's ContextMenuStrip, with
    ''' ToolStripMenuItem146 through ToolStripMenuItem151, six entries, as its Items in that order.
    ''' </summary>
    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetContextMenuStrip20(e As Object, o As Object)
        ' ContextMenuStrip derives from ToolStripDropDownMenu, so a plain ToolStripDropDownMenu
        ' fails this cast.
        DirectCast(e, Form1).AssignContextMenuStrip20(DirectCast(o, ContextMenuStrip))
    End Sub

    ''' <summary>
    ''' The six setters for items 146 to 151 pair with ContextMenuStrip20, whose Items Form1Tests
    ''' checks against these members in order.
    ''' </summary>
    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetToolStripMenuItem146(e As Object, o As Object)
        DirectCast(e, Form1).ToolStripMenuItem146 = DirectCast(o, ToolStripMenuItem)
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetToolStripMenuItem147(e As Object, o As Object)
        DirectCast(e, Form1).ToolStripMenuItem147 = DirectCast(o, ToolStripMenuItem)
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetToolStripMenuItem148(e As Object, o As Object)
        DirectCast(e, Form1).ToolStripMenuItem148 = DirectCast(o, ToolStripMenuItem)
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetToolStripMenuItem149(e As Object, o As Object)
        DirectCast(e, Form1).ToolStripMenuItem149 = DirectCast(o, ToolStripMenuItem)
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetToolStripMenuItem150(e As Object, o As Object)
        DirectCast(e, Form1).ToolStripMenuItem150 = DirectCast(o, ToolStripMenuItem)
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetToolStripMenuItem151(e As Object, o As Object)
        DirectCast(e, Form1).ToolStripMenuItem151 = DirectCast(o, ToolStripMenuItem)
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetTimer4(e As Object, o As Object)
        DirectCast(e, Form1).AssignTimer4(DirectCast(o, Timer))
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetTimer5(e As Object, o As Object)
        DirectCast(e, Form1).AssignTimer5(DirectCast(o, Timer))
    End Sub

    ''' <summary>
    ''' ToolTip1 goes through AssignToolTip1 like the timers, and Form1Tests expects to find it in
    ''' the form's component container alongside them.
    ''' </summary>
    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetToolTip1(e As Object, o As Object)
        ' ToolTip derives from Component, not Control, so it is never in the form's Controls
        ' collection, and Form1Tests looks for it among the components instead.
        DirectCast(e, Form1).AssignToolTip1(DirectCast(o, ToolTip))
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetButton9(e As Object, o As Object)
        ' The Button setters come in no numeric order, and each touches a different member, so
        ' their order among themselves does not matter.
        DirectCast(e, Form1).Button9 = DirectCast(o, Button)
    End Sub

    ''' <summary>
    ''' DriveListBox in the VB6 compatibility namespace derives from ComboBox, so an instance of it
    ''' would pass this cast too.
    ''' </summary>
    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetComboBox6(e As Object, o As Object)
        DirectCast(e, Form1).ComboBox6 = DirectCast(o, ComboBox)
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetButton296(e As Object, o As Object)
        ' Button296 down to Button291 run in descending order and skip 292 and 293; the numbers
        ' are only part of the names, not positions.
        DirectCast(e, Form1).Button296 = DirectCast(o, Button)
    End Sub

    ''' <summary>
    ''' A CheckBox or RadioButton derives from ButtonBase, not Button, and fails this cast, while
    ''' any class derived from Button passes.
    ''' </summary>
    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetButton295(e As Object, o As Object)
        DirectCast(e, Form1).Button295 = DirectCast(o, Button)
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetButton294(e As Object, o As Object)
        DirectCast(e, Form1).Button294 = DirectCast(o, Button)
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetButton291(e As Object, o As Object)
        DirectCast(e, Form1).Button291 = DirectCast(o, Button)
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetButton75(e As Object, o As Object)
        DirectCast(e, Form1).Button75 = DirectCast(o, Button)
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetButton211(e As Object, o As Object)
        DirectCast(e, Form1).Button211 = DirectCast(o, Button)
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetButton210(e As Object, o As Object)
        DirectCast(e, Form1).Button210 = DirectCast(o, Button)
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetButton77(e As Object, o As Object)
        DirectCast(e, Form1).Button77 = DirectCast(o, Button)
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetButton171(e As Object, o As Object)
        DirectCast(e, Form1).Button171 = DirectCast(o, Button)
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetButton11(e As Object, o As Object)
        DirectCast(e, Form1).Button11 = DirectCast(o, Button)
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetButton10(e As Object, o As Object)
        DirectCast(e, Form1).Button10 = DirectCast(o, Button)
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetButton245(e As Object, o As Object)
        DirectCast(e, Form1).Button245 = DirectCast(o, Button)
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetButton63(e As Object, o As Object)
        DirectCast(e, Form1).Button63 = DirectCast(o, Button)
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetButton221(e As Object, o As Object)
        DirectCast(e, Form1).Button221 = DirectCast(o, Button)
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetButton7(e As Object, o As Object)
        DirectCast(e, Form1).Button7 = DirectCast(o, Button)
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetButton6(e As Object, o As Object)
        DirectCast(e, Form1).Button6 = DirectCast(o, Button)
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetButton279(e As Object, o As Object)
        DirectCast(e, Form1).Button279 = DirectCast(o, Button)
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetButton2(e As Object, o As Object)
        DirectCast(e, Form1).Button2 = DirectCast(o, Button)
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetButton3(e As Object, o As Object)
        DirectCast(e, Form1).Button3 = DirectCast(o, Button)
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetButton5(e As Object, o As Object)
        DirectCast(e, Form1).Button5 = DirectCast(o, Button)
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetButton4(e As Object, o As Object)
        DirectCast(e, Form1).Button4 = DirectCast(o, Button)
    End Sub

    ''' <summary>
    ''' Timer1 comes after Timer3, Timer4 and Timer5 in this file, and Form1Tests checks only that
    ''' each ends up non-null and hosted, not the order in which they were stored.
    ''' </summary>
    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetTimer1(e As Object, o As Object)
        DirectCast(e, Form1).AssignTimer1(DirectCast(o, Timer))
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetContextMenuStrip26(e As Object, o As Object)
        ' ContextMenuStrip26 is written as a field here, while ContextMenuStrip25 and
        ' ContextMenuStrip20 go through Assign methods; a new menu setter has to pick one of these
        ' two routes.
        DirectCast(e, Form1).ContextMenuStrip26 = DirectCast(o, ContextMenuStrip)
    End Sub

    ''' <summary>
    ''' From here to SetCptofindnetwordToolStripMenuItem every setter writes a ToolStripMenuItem
    ''' member directly, with no Assign call.
    ''' </summary>
    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetBb61ToolStripMenuItem(e As Object, o As Object)
        DirectCast(e, Form1).Bb61ToolStripMenuItem = DirectCast(o, ToolStripMenuItem)
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetBb222ToolStripMenuItem(e As Object, o As Object)
        DirectCast(e, Form1).Bb222ToolStripMenuItem = DirectCast(o, ToolStripMenuItem)
    End Sub

    ''' <summary>
    ''' VB accepts non-ASCII letters in identifiers, so this name is used exactly as declared, and
    ''' the source file's encoding must preserve those letters.
    ''' </summary>
    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub Set单词筛选ToolStripMenuItem(e As Object, o As Object)
        DirectCast(e, Form1).单词筛选ToolStripMenuItem = DirectCast(o, ToolStripMenuItem)
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetMextwordToolStripMenuItem(e As Object, o As Object)
        DirectCast(e, Form1).MextwordToolStripMenuItem = DirectCast(o, ToolStripMenuItem)
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetNewlearnToolStripMenuItem(e As Object, o As Object)
        DirectCast(e, Form1).NewlearnToolStripMenuItem = DirectCast(o, ToolStripMenuItem)
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetSelectredToolStripMenuItem(e As Object, o As Object)
        DirectCast(e, Form1).SelectredToolStripMenuItem = DirectCast(o, ToolStripMenuItem)
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetLookupToolStripMenuItem1(e As Object, o As Object)
        DirectCast(e, Form1).LookupToolStripMenuItem1 = DirectCast(o, ToolStripMenuItem)
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetTestmakeToolStripMenuItem(e As Object, o As Object)
        DirectCast(e, Form1).TestmakeToolStripMenuItem = DirectCast(o, ToolStripMenuItem)
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetRolessetToolStripMenuItem(e As Object, o As Object)
        DirectCast(e, Form1).RolessetToolStripMenuItem = DirectCast(o, ToolStripMenuItem)
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetWebbigToolStripMenuItem(e As Object, o As Object)
        DirectCast(e, Form1).WebbigToolStripMenuItem = DirectCast(o, ToolStripMenuItem)
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetTrackingToolStripMenuItem(e As Object, o As Object)
        DirectCast(e, Form1).TrackingToolStripMenuItem = DirectCast(o, ToolStripMenuItem)
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetPrevtestmakeToolStripMenuItem(e As Object, o As Object)
        DirectCast(e, Form1).PrevtestmakeToolStripMenuItem = DirectCast(o, ToolStripMenuItem)
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetMaketestToolStripMenuItem(e As Object, o As Object)
        DirectCast(e, Form1).MaketestToolStripMenuItem = DirectCast(o, ToolStripMenuItem)
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetTosentenceToolStripMenuItem(e As Object, o As Object)
        DirectCast(e, Form1).TosentenceToolStripMenuItem = DirectCast(o, ToolStripMenuItem)
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetComtosentenceToolStripMenuItem(e As Object, o As Object)
        DirectCast(e, Form1).ComtosentenceToolStripMenuItem = DirectCast(o, ToolStripMenuItem)
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetNetwordsToolStripMenuItem(e As Object, o As Object)
        DirectCast(e, Form1).NetwordsToolStripMenuItem = DirectCast(o, ToolStripMenuItem)
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetNetwordsfind1ToolStripMenuItem(e As Object, o As Object)
        ' Networdsfind1 and Networdsfind2 take the same type, so swapping their arguments raises
        ' no error, and nothing here checks which item lands in which member.
        DirectCast(e, Form1).Networdsfind1ToolStripMenuItem = DirectCast(o, ToolStripMenuItem)
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetNetwordsfind2ToolStripMenuItem(e As Object, o As Object)
        DirectCast(e, Form1).Networdsfind2ToolStripMenuItem = DirectCast(o, ToolStripMenuItem)
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetFinddictToolStripMenuItem(e As Object, o As Object)
        DirectCast(e, Form1).FinddictToolStripMenuItem = DirectCast(o, ToolStripMenuItem)
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetShaishutodictToolStripMenuItem(e As Object, o As Object)
        DirectCast(e, Form1).ShaishutodictToolStripMenuItem = DirectCast(o, ToolStripMenuItem)
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetNetwordsonlineToolStripMenuItem(e As Object, o As Object)
        DirectCast(e, Form1).NetwordsonlineToolStripMenuItem = DirectCast(o, ToolStripMenuItem)
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetStopToolStripMenuItem1(e As Object, o As Object)
        DirectCast(e, Form1).StopToolStripMenuItem1 = DirectCast(o, ToolStripMenuItem)
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetCptofindnetwordToolStripMenuItem(e As Object, o As Object)
        DirectCast(e, Form1).CptofindnetwordToolStripMenuItem = DirectCast(o, ToolStripMenuItem)
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetPageSetupDialog1(e As Object, o As Object)
        ' The page setup, print and save dialogs are stored through Assign methods, while
        ' PrintPreviewDialog1 and OpenFileDialog33 are plain field writes.
        DirectCast(e, Form1).AssignPageSetupDialog1(DirectCast(o, PageSetupDialog))
    End Sub

    ''' <summary>
    ''' PrintPreviewDialog derives from Form rather than CommonDialog, so unlike the other dialogs
    ''' here it is itself a window, and Form1Tests does not check it.
    ''' </summary>
    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetPrintPreviewDialog1(e As Object, o As Object)
        DirectCast(e, Form1).PrintPreviewDialog1 = DirectCast(o, PrintPreviewDialog)
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetPrintDialog1(e As Object, o As Object)
        ' Form1Tests expects PrintDialog1 and PageSetupDialog1 to be non-null after startup but,
        ' unlike the timers, does not look for them in the component container.
        DirectCast(e, Form1).AssignPrintDialog1(DirectCast(o, PrintDialog))
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetRichTextBox53(e As Object, o As Object)
        ' Form1Tests expects ContextMenuStrip20 to be this box's ContextMenuStrip once the form is
        ' built.
        DirectCast(e, Form1).RichTextBox53 = DirectCast(o, RichTextBox)
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetLabel11(e As Object, o As Object)
        ' LinkLabel derives from Label, so a LinkLabel passes this cast as well.
        DirectCast(e, Form1).Label11 = DirectCast(o, Label)
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetOpenFileDialog33(e As Object, o As Object)
        ' OpenFileDialog and SaveFileDialog share FileDialog as their base, yet each setter
        ' accepts only its own type, so a SaveFileDialog passed here throws InvalidCastException.
        DirectCast(e, Form1).OpenFileDialog33 = DirectCast(o, OpenFileDialog)
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetSaveFileDialog44(e As Object, o As Object)
        ' Form1Tests expects SaveFileDialog44 to be non-null after startup.
        DirectCast(e, Form1).AssignSaveFileDialog44(DirectCast(o, SaveFileDialog))
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetTimer7(e As Object, o As Object)
        ' Timer7 to Timer10 close the timer group, and with Timer1 and Timer3 to Timer5 they make
        ' up the eight timers Form1Tests checks.
        DirectCast(e, Form1).AssignTimer7(DirectCast(o, Timer))
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetTimer8(e As Object, o As Object)
        DirectCast(e, Form1).AssignTimer8(DirectCast(o, Timer))
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetTimer9(e As Object, o As Object)
        DirectCast(e, Form1).AssignTimer9(DirectCast(o, Timer))
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetTimer10(e As Object, o As Object)
        DirectCast(e, Form1).AssignTimer10(DirectCast(o, Timer))
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetSplitContainer28(e As Object, o As Object)
        ' SplitContainer28 is the only split container set in this file, while SplitContainer1, 2,
        ' 3, 4 and 6 are only read, through the getters further down.
        DirectCast(e, Form1).SplitContainer28 = DirectCast(o, SplitContainer)
    End Sub

    ''' <summary>
    ''' Getters return Object, so callers must cast the result again before use. A getter returns
    ''' whatever the member holds at that moment, which is Nothing if nothing has been stored in it.
    ''' </summary>
    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetContextMenuStrip1(e As Object) As Object
        ' ContextMenuStrip1, 2, 3 and 23 are only read in this file, and no setter here replaces
        ' them.
        Return DirectCast(e, Form1).ContextMenuStrip1
    End Function

    ''' <summary>
    ''' This accepts any Control, not only Form1. Layout stays suspended until ResumeLayout is
    ''' called on the same control, and the calls nest, so each SuspendLayout needs its own
    ''' ResumeLayout before layout runs again.
    ''' </summary>
    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SuspendControlLayout(e As Object)
        ' If e is Nothing, the cast yields Nothing and the call throws NullReferenceException
        ' rather than InvalidCastException.
        DirectCast(e, Control).SuspendLayout()
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetContextMenuStrip2(e As Object) As Object
        ' Cast the result back to ContextMenuStrip before reading its Items or attaching it to a
        ' control.
        Return DirectCast(e, Form1).ContextMenuStrip2
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetContextMenuStrip3(e As Object) As Object
        Return DirectCast(e, Form1).ContextMenuStrip3
    End Function

    ''' <summary>
    ''' This returns whatever RetrieveComponents returns, typed as Object, and the cast still
    ''' throws if e is not a Form1.
    ''' </summary>
    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetComponents(e As Object) As Object
        ' Form1Tests casts this result to IContainer and expects the eight timers and ToolTip1
        ' among its Components, so a container of Nothing makes that test throw
        ' NullReferenceException.
        Return DirectCast(e, Form1).RetrieveComponents()
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetSplitContainer1(e As Object) As Object
        ' Pass this result straight to GetFirstPanel or GetSecondPanel, which both cast to
        ' SplitContainer and would reject the form itself.
        Return DirectCast(e, Form1).SplitContainer1
    End Function

    ''' <summary>
    ''' This takes any object that implements ISupportInitialize and throws InvalidCastException for
    ''' anything else. Each BeginInit needs a matching EndInit on the same object, or the component
    ''' is never told that initialization has ended.
    ''' </summary>
    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub BeginComponentInit(e As Object)
        ' Controls such as Button or Label do not implement ISupportInitialize, so passing one
        ' here throws InvalidCastException.
        DirectCast(e, ISupportInitialize).BeginInit()
    End Sub

    ''' <summary>
    ''' The cast requires a SplitContainer, not the form, so pass an object returned by one of the
    ''' GetSplitContainer getters. Panel1 is the left panel when Orientation is Vertical and the top
    ''' panel when it is Horizontal.
    ''' </summary>
    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetFirstPanel(e As Object) As Object
        ' The panel comes back as Object, and since SplitterPanel derives from Panel, cast it to
        ' either type before adding controls to it.
        Return DirectCast(e, SplitContainer).Panel1
    End Function

    ''' <summary>
    ''' Panel2 is the right or bottom panel, by the same Orientation rule.
    ''' </summary>
    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetSecondPanel(e As Object) As Object
        ' The property returns the same panel whether or not Panel2Collapsed is True.
        Return DirectCast(e, SplitContainer).Panel2
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetSplitContainer6(e As Object) As Object
        ' SplitContainer6 is read just as SplitContainer1 is, and the caller must cast the result
        ' back to SplitContainer.
        Return DirectCast(e, Form1).SplitContainer6
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetSplitContainer2(e As Object) As Object
        Return DirectCast(e, Form1).SplitContainer2
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetSplitContainer3(e As Object) As Object
        Return DirectCast(e, Form1).SplitContainer3
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetSplitContainer4(e As Object) As Object
        Return DirectCast(e, Form1).SplitContainer4
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetContextMenuStrip23(e As Object) As Object
        ' Cast the result back to ContextMenuStrip before reading Items, since a wrong cast here
        ' fails only at run time.
        Return DirectCast(e, Form1).ContextMenuStrip23
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetTabPage27(e As Object) As Object
        ' This is the only TabPage getter in this file, so cast the result to TabPage before
        ' adding it to a TabControl's TabPages.
        Return DirectCast(e, Form1).TabPage27
    End Function

End Class
