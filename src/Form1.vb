' Defines a Windows Forms window whose controls and dialogs are held in the Friend WithEvents
' fields below. The constructor runs InitializeComponent, and the component container is released
' only when Dispose is called with disposing set to True. Because the fields are WithEvents, any
' handler declared with Handles on them stays attached when a field is given a new instance. The
' Partial keyword lets the rest of the class live in other partial declarations.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Setup added to the constructor should come after InitializeComponent, because until then the
    ''' control fields are still Nothing.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block makes sure the base form is disposed even if disposing the container
        ' throws.
        Try
            ' disposing is False when the call comes from finalization, and other managed objects
            ' must not be touched in that case. The Nothing check covers forms whose container was
            ' never created.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' The same disposing flag is passed on, so the base class makes the same managed or
            ' unmanaged choice.
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Friend lets other code in the same assembly reach these controls directly. WithEvents routes
    ''' their events to any handlers declared with Handles in this class.
    ''' </summary>
    Friend WithEvents Button4 As System.Windows.Forms.Button
    ''' <summary>
    ''' ColorDialog is a component, not a Control, so it appears on no tab page and is shown only
    ''' when code calls ShowDialog on it.
    ''' </summary>
    Friend WithEvents ColorDialog1 As System.Windows.Forms.ColorDialog
    Friend WithEvents tab_prefs As System.Windows.Forms.TabPage
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents color_textlink As System.Windows.Forms.Label
    Friend WithEvents color_visited As System.Windows.Forms.Label
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents color_imagelink As System.Windows.Forms.Label
    Friend WithEvents color_imagevisited As System.Windows.Forms.Label
    Friend WithEvents CheckBox2 As System.Windows.Forms.CheckBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents CheckedListBox2 As System.Windows.Forms.CheckedListBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents CheckedListBox1 As System.Windows.Forms.CheckedListBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents CheckBox14 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox13 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox12 As System.Windows.Forms.CheckBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents CheckBox5 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox6 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox3 As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents pic_inc_item As System.Windows.Forms.CheckBox
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents btn_textformat As System.Windows.Forms.Button
    Friend WithEvents Button8 As System.Windows.Forms.Button
    ''' <summary>
    ''' Like ColorDialog1, this FontDialog has no place on the form surface and does nothing until
    ''' code shows it.
    ''' </summary>
    Friend WithEvents FontDialog1 As System.Windows.Forms.FontDialog
    Friend WithEvents myfont As System.Windows.Forms.TextBox
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents textlink_inc_price As System.Windows.Forms.CheckBox
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents textlink_cancel As System.Windows.Forms.Label
    Friend WithEvents helponbuttons As System.Windows.Forms.Label
    Friend WithEvents imagelink_cancel As System.Windows.Forms.Label
    Friend WithEvents youripaddress As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    ''' <summary>
    ''' This is a RichTextBox, not a plain TextBox, so it can hold formatted text as well as plain
    ''' text.
    ''' </summary>
    Friend WithEvents imageheader As System.Windows.Forms.RichTextBox
    Friend WithEvents btn_searchmain As System.Windows.Forms.Button
    Friend WithEvents Button10 As System.Windows.Forms.Button
    Friend WithEvents special_counter As System.Windows.Forms.Label
    Friend WithEvents scanend As System.Windows.Forms.TextBox
    Friend WithEvents scanstart As System.Windows.Forms.TextBox
    Friend WithEvents btn_search As System.Windows.Forms.Button
    Friend WithEvents uploadhelp As System.Windows.Forms.Label
    Friend WithEvents wheredidfilesgo As System.Windows.Forms.Label
    Friend WithEvents select_imagesize As System.Windows.Forms.Label
    Friend WithEvents loadedimageheader As System.Windows.Forms.Label
    Friend WithEvents btn_feedback As System.Windows.Forms.Button
    Friend WithEvents backgrndchange As System.Windows.Forms.Button
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents btn_findonwebpage As System.Windows.Forms.Button
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents btn_offline As System.Windows.Forms.Button
    Friend WithEvents btn_online As System.Windows.Forms.Button
    ''' <summary>
    ''' modebox is an editable TextBox, while mode on the next line is a read-only Label, so users
    ''' can type only into modebox.
    ''' </summary>
    Friend WithEvents modebox As System.Windows.Forms.TextBox
    Friend WithEvents mode As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Button9 As System.Windows.Forms.Button
    Friend WithEvents Button11 As System.Windows.Forms.Button
    ''' <summary>
    ''' This is the last control field. A control added to the form needs its own WithEvents field
    ''' here if event handlers must attach to it through Handles.
    ''' </summary>
    Friend WithEvents Label28 As System.Windows.Forms.Label

End Class
