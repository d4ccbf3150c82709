Imports System.ComponentModel
Imports System.Reflection

Public Class Form1Tests

    ''' <summary>
    ''' Builds the main form as application startup would, by calling the non-public
    ''' OnCreateMainForm on My.Application through reflection and then reading its non-public
    ''' MainForm property.
    ''' </summary>
    Private Shared Function CreateMainForm() As Form1
        Dim application = Global.Allinone.My.MyProject.Application
        Dim flags = BindingFlags.Instance Or BindingFlags.NonPublic
        ' Invoke wraps any exception thrown during construction in TargetInvocationException, and
        ' a Nothing from GetMethod would instead throw NullReferenceException here.
        application.GetType().GetMethod("OnCreateMainForm", flags).Invoke(application, Nothing)
        ' CType throws InvalidCastException if the main form built at startup is not a Form1.
        Return CType(application.GetType().GetProperty("MainForm", flags).GetValue(application), Form1)
    End Function

    <Fact>
    Public Sub TheStartMakesForm1WithWhatItsDesignerCodeStored()
        Using form = CreateMainForm()
            Assert.Same(form.ContextMenuStrip25, form.RichTextBox49.ContextMenuStrip)
            ' Assert.Equal on sequences compares element by element, so both the count and the
            ' order of the strip's Items must match.
            Assert.Equal({form.ToolStripMenuItem158, form.ToolStripMenuItem159, form.ToolStripMenuItem160,
                          form.ToolStripMenuItem161, form.ToolStripMenuItem162, form.ToolStripMenuItem163,
                          form.ToolStripMenuItem164, form.ToolStripMenuItem165, form.ToolStripMenuItem166,
                          form.ToolStripMenuItem167, form.ToolStripMenuItem168},
                         form.ContextMenuStrip25.Items.Cast(Of ToolStripItem)())
            Assert.Same(form.ContextMenuStrip20, form.RichTextBox53.ContextMenuStrip)
            Assert.Equal({form.ToolStripMenuItem146, form.ToolStripMenuItem147, form.ToolStripMenuItem148,
                          form.ToolStripMenuItem149, form.ToolStripMenuItem150, form.ToolStripMenuItem151},
                         form.ContextMenuStrip20.Items.Cast(Of ToolStripItem)())

            ' Timers and ToolTip1 are components, not controls, so they are looked for in the
            ' form's container rather than in Controls.
            Dim hosted = CType(Form1.GetComponents(form), IContainer).Components.Cast(Of IComponent)()
            For Each component As IComponent In {form.Timer3, form.Timer4, form.Timer5, form.Timer1,
                                                 form.Timer7, form.Timer8, form.Timer9, form.Timer10, form.ToolTip1}
                Assert.NotNull(component)
                Assert.Contains(component, hosted)
            Next
            ' The three dialogs are only checked for being non-null, not for being hosted in the
            ' container.
            Assert.NotNull(form.PageSetupDialog1)
            Assert.NotNull(form.PrintDialog1)
            Assert.NotNull(form.SaveFileDialog44)
        End Using
    End Sub

End Class
