<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Main
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents x9_y0 As System.Windows.Forms.Button
    Friend WithEvents PrintButton101 As System.Windows.Forms.Button
    Friend WithEvents PrintDialog1 As System.Windows.Forms.PrintDialog
    ''' <summary>
    ''' PrintForm comes from the Visual Basic Power Packs and prints the form's contents.
    ''' </summary>
    Friend WithEvents PrintForm1 As Microsoft.VisualBasic.PowerPacks.Printing.PrintForm
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Options_GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents category_Label1 As System.Windows.Forms.Label
    Friend WithEvents category_ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents DIFFICULTY_Label1 As System.Windows.Forms.Label
    ''' <summary>
    ''' These are independent CheckBoxes, not RadioButtons, so the framework does not clear one when
    ''' the other is checked.
    ''' </summary>
    Friend WithEvents Beginner_CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents expert_CheckBox2 As System.Windows.Forms.CheckBox
    Friend WithEvents words_GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents CheckedListBox1 As System.Windows.Forms.CheckedListBox
    Friend WithEvents START_Button1 As System.Windows.Forms.Button
    Friend WithEvents SCORE_Label1 As System.Windows.Forms.Label
    Friend WithEvents by_Label1 As System.Windows.Forms.Label

    ''' <summary>
    ''' These lists are created with each form instance, so they start empty rather than Nothing.
    ''' chosen_words and picked_lines are Public and can be changed from outside the form.
    ''' </summary>
    Public chosen_words As New List(Of String)
    Public picked_lines As New List(Of Integer)
    ''' <summary>
    ''' A class-level Dim is Private, so expert_values can only be reached from inside Main.
    ''' </summary>
    Dim expert_values As New List(Of String)

    ''' <summary>
    ''' InitializeComponent creates and wires the controls. Until it runs, every WithEvents field
    ''' here is Nothing, and Handles clauses attach only when each field is assigned.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Finally makes sure the base Form is still disposed even if disposing the component
        ' container throws.
        Try
            ' When disposing is False the call comes from the finalizer, so other managed objects
            ' must not be touched. components stays Nothing if the designer registered no
            ' components.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
