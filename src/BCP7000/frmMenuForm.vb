' Declares the controls of a Windows Forms dialog as private WithEvents fields, so that event
' handlers elsewhere in this partial class can bind to them with Handles clauses. Most controls
' come in families that share a trailing number: lookup and menu combo boxes, property buttons,
' minimum and maximum length text boxes, data source and data type combo boxes, and prompt text
' boxes. Code that works on one numbered entry must use the member of each family with the same
' suffix.
Partial Public Class frmMenuForm
Inherits System.Windows.Forms.Form

''' <summary>
''' Button here, like Property8 below, is written without its namespace, so it depends on the
''' project's imports resolving it to the Windows Forms Button used by the other fields.
''' </summary>
Private WithEvents btOK As Button
''' <summary>
''' Because these fields are WithEvents, putting a new control in a field detaches any Handles-bound
''' handlers from the old control and attaches them to the new one.
''' </summary>
Private WithEvents cbLookup8 As System.Windows.Forms.ComboBox
Private WithEvents cbLookup7 As System.Windows.Forms.ComboBox
Private WithEvents tabBarcode As System.Windows.Forms.TabPage
Private WithEvents cbLookup6 As System.Windows.Forms.ComboBox
Private WithEvents cbLookup5 As System.Windows.Forms.ComboBox
Private WithEvents cbLookup4 As System.Windows.Forms.ComboBox
Private WithEvents cbLookup3 As System.Windows.Forms.ComboBox
Private WithEvents label11 As System.Windows.Forms.Label
Private WithEvents label23 As System.Windows.Forms.Label
Private WithEvents cbLookup2 As System.Windows.Forms.ComboBox
Private WithEvents cbMenuName As System.Windows.Forms.ComboBox
Private WithEvents cbLookup1 As System.Windows.Forms.ComboBox
Private WithEvents label24 As System.Windows.Forms.Label
''' <summary>
''' Each property button's Click can only reach the other controls of its entry by matching this
''' number, because the buttons are separate fields rather than an array.
''' </summary>
Private WithEvents Property8 As Button
Private WithEvents Property7 As System.Windows.Forms.Button
Private WithEvents Property6 As System.Windows.Forms.Button
Private WithEvents Property5 As System.Windows.Forms.Button
Private WithEvents Property4 As System.Windows.Forms.Button
Private WithEvents Property3 As System.Windows.Forms.Button
Private WithEvents Property2 As System.Windows.Forms.Button
Private WithEvents cbMenuESC As System.Windows.Forms.ComboBox
''' <summary>
''' TextBox.Text is always a string, so any code that treats these lengths as numbers must parse
''' them and cope with empty or non-numeric input.
''' </summary>
Private WithEvents MaxLength8 As System.Windows.Forms.TextBox
Private WithEvents MaxLength7 As System.Windows.Forms.TextBox
Private WithEvents MaxLength6 As System.Windows.Forms.TextBox
Private WithEvents MaxLength4 As System.Windows.Forms.TextBox
Private WithEvents MaxLength5 As System.Windows.Forms.TextBox
Private WithEvents tbCaption As System.Windows.Forms.TextBox
''' <summary>
''' The check boxes expose a Checked state that the form's handlers can read when the dialog is
''' confirmed.
''' </summary>
Private WithEvents bSaveCap As System.Windows.Forms.CheckBox
Private WithEvents MaxLength3 As System.Windows.Forms.TextBox
Private WithEvents MaxLength2 As System.Windows.Forms.TextBox
Private WithEvents label25 As System.Windows.Forms.Label
Private WithEvents MaxLength1 As System.Windows.Forms.TextBox
Private WithEvents MinLength8 As System.Windows.Forms.TextBox
Private WithEvents MinLength7 As System.Windows.Forms.TextBox
Private WithEvents MinLength6 As System.Windows.Forms.TextBox
Private WithEvents MinLength5 As System.Windows.Forms.TextBox
Private WithEvents MinLength3 As System.Windows.Forms.TextBox
Private WithEvents MinLength4 As System.Windows.Forms.TextBox
Private WithEvents MinLength2 As System.Windows.Forms.TextBox
Private WithEvents DataSource8 As System.Windows.Forms.ComboBox
Private WithEvents DataSource7 As System.Windows.Forms.ComboBox
Private WithEvents bSaveSel As System.Windows.Forms.CheckBox
Private WithEvents DataSource6 As System.Windows.Forms.ComboBox
Private WithEvents DataSource5 As System.Windows.Forms.ComboBox
Private WithEvents DataSource4 As System.Windows.Forms.ComboBox
Private WithEvents DataSource3 As System.Windows.Forms.ComboBox
Private WithEvents DataSource2 As System.Windows.Forms.ComboBox
Private WithEvents Prompt8 As System.Windows.Forms.TextBox
Private WithEvents Prompt7 As System.Windows.Forms.TextBox
Private WithEvents Prompt6 As System.Windows.Forms.TextBox
Private WithEvents bPass As System.Windows.Forms.CheckBox
Private WithEvents Prompt5 As System.Windows.Forms.TextBox
Private WithEvents Prompt4 As System.Windows.Forms.TextBox
Private WithEvents Prompt3 As System.Windows.Forms.TextBox
''' <summary>
''' The item text boxes are declared out of order, which has no effect on behaviour; only their
''' names matter to the handlers.
''' </summary>
Private WithEvents tbItem4 As System.Windows.Forms.TextBox
Private WithEvents Prompt2 As System.Windows.Forms.TextBox
Private WithEvents DataType8 As System.Windows.Forms.ComboBox
Private WithEvents tbItem3 As System.Windows.Forms.TextBox
Private WithEvents tbItem2 As System.Windows.Forms.TextBox
Private WithEvents tbItem1 As System.Windows.Forms.TextBox
Private WithEvents groupBox1 As System.Windows.Forms.GroupBox
Private WithEvents DataType7 As System.Windows.Forms.ComboBox
Private WithEvents DataType6 As System.Windows.Forms.ComboBox
Private WithEvents DataType5 As System.Windows.Forms.ComboBox
Private WithEvents DataType4 As System.Windows.Forms.ComboBox
End Class
