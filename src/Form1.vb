<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Both integer fields start at zero when the form is constructed. Any code that reads them
    ''' before assigning a value sees 0, which is also a valid starting index.
    ''' </summary>
    Private _indexOfSearchText As Integer
    ''' <summary>
    ''' Both fields are Private, so only members of Form1 can change them, including code in its
    ''' other Partial declarations.
    ''' </summary>
    Private _start As Integer

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' These fields are declared WithEvents so that handler methods can attach to them with Handles
    ''' clauses. Renaming, removing or retyping one breaks every Handles clause that names it. The
    ''' class carries the DesignerGenerated attribute, so the Windows Forms Designer keeps these
    ''' declarations in step with the form layout, and hand edits here may be replaced when the form
    ''' is saved in the designer. Friend scope lets any code in the same assembly reach these
    ''' controls directly.
    ''' </summary>
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    ''' <summary>
    ''' Declaring a TabPage field does not put the page inside TabControl1; a page shows as a tab
    ''' only after it is added to that control's TabPages collection, and the tabs appear in the
    ''' order they were added.
    ''' </summary>
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage4 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage5 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage6 As System.Windows.Forms.TabPage
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents GRADIENT_TEXT As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    ''' <summary>
    ''' TextBox.Text is always a String, so any arithmetic on these boxes needs a conversion. With
    ''' Val, empty or non-numeric text gives 0, for example Val("") is 0; CDbl or Double.Parse throw
    ''' on the same input.
    ''' </summary>
    Friend WithEvents VEL2_TEXT As System.Windows.Forms.TextBox
    Friend WithEvents VEL1_TEXT As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents SSD_ANS_TEXT As System.Windows.Forms.TextBox
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents REACTION1_TEXT As System.Windows.Forms.TextBox
    Friend WithEvents TabPage7 As System.Windows.Forms.TabPage
    Friend WithEvents REACTION2_TEXT As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents FRICTION_TEXT As System.Windows.Forms.TextBox
    Friend WithEvents OSD_ANS_TEXT As System.Windows.Forms.TextBox
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents ACCN_OSD_TEXT As System.Windows.Forms.TextBox
    Friend WithEvents REACTION_OSD_TEXT As System.Windows.Forms.TextBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents LANESNO_TEXT As System.Windows.Forms.TextBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    ''' <summary>
    ''' RadioButtons in one parent container uncheck each other automatically. Which of these
    ''' buttons exclude each other therefore depends on the Panel each is placed in, not on the
    ''' order of these declarations.
    ''' </summary>
    Friend WithEvents RadioButton6 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton5 As System.Windows.Forms.RadioButton
    Friend WithEvents VEL3_OSD_TEXT As System.Windows.Forms.TextBox
    Friend WithEvents VEL2_OSD_TEXT As System.Windows.Forms.TextBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents VEL1_OSD_TEXT As System.Windows.Forms.TextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    ''' <summary>
    ''' Like the other TextBox fields, these hold only strings. A computed number written here must
    ''' be converted to text, and its displayed precision depends on the format used in that
    ''' conversion.
    ''' </summary>
    Friend WithEvents MAX_OSD_ANS As System.Windows.Forms.TextBox
    Friend WithEvents MINOSD_TEXT_ANS As System.Windows.Forms.TextBox
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents TabPage8 As System.Windows.Forms.TabPage
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents kmph_text As System.Windows.Forms.TextBox
    Friend WithEvents mps_text As System.Windows.Forms.TextBox
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents VELCALC_TEXT As System.Windows.Forms.TextBox
    ''' <summary>
    ''' While no entry is chosen, a ComboBox's SelectedIndex is -1 and its SelectedItem is Nothing.
    ''' Code that reads these paired boxes must allow for that case before using the selection as an
    ''' index or a value.
    ''' </summary>
    Friend WithEvents RAINFALL_U_COMBO As System.Windows.Forms.ComboBox
    Friend WithEvents RAINFALL_R_COMBO As System.Windows.Forms.ComboBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents TERRAIN_U_COMBO As System.Windows.Forms.ComboBox
    Friend WithEvents TERRAIN_R_COMBO As System.Windows.Forms.ComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TYPE_U_COMBO As System.Windows.Forms.ComboBox
    Friend WithEvents TYPE_R_COMBO As System.Windows.Forms.ComboBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents RadioButton2 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
    Friend WithEvents ISD_SC_TEXT As System.Windows.Forms.TextBox
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    Friend WithEvents HSD_BUTTON_VC As System.Windows.Forms.RadioButton
    Friend WithEvents Label51 As System.Windows.Forms.Label
    Friend WithEvents COMF_COND_BUTTON_VC As System.Windows.Forms.RadioButton
    Friend WithEvents Label52 As System.Windows.Forms.Label
    Friend WithEvents C_VC_TEXT As System.Windows.Forms.TextBox
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents UNDIVIDED_CARRIAGEWAY_BUTTON As System.Windows.Forms.RadioButton
    Friend WithEvents DIVIDED_CARRIAGEWAY_BUTTON As System.Windows.Forms.RadioButton
    ''' <summary>
    ''' Until a control is first assigned to a WithEvents field, the field is Nothing and no Handles
    ''' clause on it can fire. Assigning a different control later detaches the handlers from the
    ''' old instance and attaches them to the new one.
    ''' </summary>
    Friend WithEvents Button12 As System.Windows.Forms.Button
    Friend WithEvents Button11 As System.Windows.Forms.Button
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Panel7 As System.Windows.Forms.Panel
    ''' <summary>
    ''' A TreeView starts with an empty Nodes collection. Code that walks or selects nodes must
    ''' handle SelectedNode being Nothing until a node is added and chosen.
    ''' </summary>
    Friend WithEvents TreeView1 As System.Windows.Forms.TreeView
    Friend WithEvents TabPage9 As System.Windows.Forms.TabPage
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' RichTextBox.Find returns -1 when the text is not present. Any value stored from it in an
    ''' integer field can therefore be -1, unlike the 0 these fields hold at construction.
    ''' </summary>
    Friend WithEvents RichTextBox1 As System.Windows.Forms.RichTextBox

End Class
