<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents OpenFD As System.Windows.Forms.OpenFileDialog
    ''' <summary>
    ''' WithEvents makes this field a property behind the scenes, so a Handles Button1.Click method
    ''' is hooked up whenever a control is assigned to it. Assigning a new Button at run time moves
    ''' the handlers to the new instance and unhooks the old one.
    ''' </summary>
    Friend WithEvents Button1 As System.Windows.Forms.Button
    ''' <summary>
    ''' Each round n has the same set of boxes: R&lt;n&gt;S1 to R&lt;n&gt;S18 for the eighteen
    ''' holes, plus R&lt;n&gt;Mode, R&lt;n&gt;SFscore and R&lt;n&gt;RoundDate. All ten rounds keep
    ''' this pattern. Adding or renaming a box in one round means doing the same in the other nine.
    ''' </summary>
    Friend WithEvents R1S1 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' A TextBox always gives its Text as a String. A hole score read from R&lt;n&gt;S1 to
    ''' R&lt;n&gt;S18 has to be converted before it can be summed, and text that is not a number
    ''' makes Integer.Parse throw where Integer.TryParse returns False.
    ''' </summary>
    Friend WithEvents R1S2 As System.Windows.Forms.TextBox
    Friend WithEvents R1S3 As System.Windows.Forms.TextBox
    Friend WithEvents R1S4 As System.Windows.Forms.TextBox
    Friend WithEvents R1S5 As System.Windows.Forms.TextBox
    Friend WithEvents R1S6 As System.Windows.Forms.TextBox
    Friend WithEvents R1S7 As System.Windows.Forms.TextBox
    Friend WithEvents R1S8 As System.Windows.Forms.TextBox
    Friend WithEvents R1S9 As System.Windows.Forms.TextBox
    Friend WithEvents R1S10 As System.Windows.Forms.TextBox
    Friend WithEvents R1S11 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' H1 and the numbered labels carry no round number in their names. Nothing in a label's field
    ''' name ties it to a round or hole; where it appears comes only from its own properties.
    ''' </summary>
    Friend WithEvents H1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    ''' <summary>
    ''' R&lt;n&gt;Mode is a plain TextBox like the score boxes. Its Text is whatever was typed, with
    ''' no restriction to a fixed set of values, so anything that branches on it has to handle
    ''' unexpected text.
    ''' </summary>
    Friend WithEvents R1Mode As System.Windows.Forms.TextBox
    Friend WithEvents R1SFscore As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Round one's holes twelve to eighteen are declared after Mode and SFscore, out of hole order.
    ''' Field order in the class has no effect on where a box sits or on tab order, which come from
    ''' Location and TabIndex. Code must not walk the holes by declaration order.
    ''' </summary>
    Friend WithEvents R1S18 As System.Windows.Forms.TextBox
    Friend WithEvents R1S17 As System.Windows.Forms.TextBox
    Friend WithEvents R1S16 As System.Windows.Forms.TextBox
    Friend WithEvents R1S15 As System.Windows.Forms.TextBox
    Friend WithEvents R1S14 As System.Windows.Forms.TextBox
    Friend WithEvents R1S13 As System.Windows.Forms.TextBox
    Friend WithEvents R1S12 As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    ''' <summary>
    ''' The round date is held as text. Two date strings compared as strings sort by character, not
    ''' by calendar. For example, "10/1" sorts before "9/30" because "1" comes before "9". Parse
    ''' with DateTime.TryParse before comparing or sorting.
    ''' </summary>
    Friend WithEvents R1RoundDate As System.Windows.Forms.TextBox
    ''' <summary>
    ''' A single ToolTip component can give tips to many controls through SetToolTip(control, text).
    ''' A tip set on one ToolTip instance is shown only by that instance, so each control's tip
    ''' lives on whichever of ToolTip1, ToolTipForm or ToolTip2 it was set with.
    ''' </summary>
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents ToolTipForm As System.Windows.Forms.ToolTip
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    ''' <summary>
    ''' Round two's boxes are declared in descending order, from RoundDate down to S1. As with round
    ''' one, this order says nothing about layout or tab order.
    ''' </summary>
    Friend WithEvents R2RoundDate As System.Windows.Forms.TextBox
    Friend WithEvents R2S18 As System.Windows.Forms.TextBox
    Friend WithEvents R2S17 As System.Windows.Forms.TextBox
    Friend WithEvents R2S16 As System.Windows.Forms.TextBox
    Friend WithEvents R2S15 As System.Windows.Forms.TextBox
    Friend WithEvents R2S14 As System.Windows.Forms.TextBox
    Friend WithEvents R2S13 As System.Windows.Forms.TextBox
    Friend WithEvents R2S12 As System.Windows.Forms.TextBox
    Friend WithEvents R2SFscore As System.Windows.Forms.TextBox
    Friend WithEvents R2Mode As System.Windows.Forms.TextBox
    Friend WithEvents R2S11 As System.Windows.Forms.TextBox
    Friend WithEvents R2S10 As System.Windows.Forms.TextBox
    Friend WithEvents R2S9 As System.Windows.Forms.TextBox
    Friend WithEvents R2S8 As System.Windows.Forms.TextBox
    Friend WithEvents R2S7 As System.Windows.Forms.TextBox
    Friend WithEvents R2S6 As System.Windows.Forms.TextBox
    Friend WithEvents R2S5 As System.Windows.Forms.TextBox
    Friend WithEvents R2S4 As System.Windows.Forms.TextBox
    Friend WithEvents R2S3 As System.Windows.Forms.TextBox
    Friend WithEvents R2S2 As System.Windows.Forms.TextBox
    Friend WithEvents R2S1 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Button2 is declared straight after round two's boxes. Like every Button here, it is
    ''' WithEvents, so its Click handler can be bound with a Handles clause.
    ''' </summary>
    Friend WithEvents Button2 As System.Windows.Forms.Button
    ''' <summary>
    ''' The first round's dialog is OpenFD, with no number, while the later ones run OpenFD2 to
    ''' OpenFD10. Code that builds these names from a round number has to treat round one
    ''' separately.
    ''' </summary>
    Friend WithEvents OpenFD2 As System.Windows.Forms.OpenFileDialog
    ''' <summary>
    ''' A second ToolTip with its own settings, such as AutomaticDelay and IsBalloon. Changing those
    ''' here affects only the controls whose tips were set through ToolTip2.
    ''' </summary>
    Friend WithEvents ToolTip2 As System.Windows.Forms.ToolTip
    ''' <summary>
    ''' There is one combo box per round, cmbShowR1 to cmbShowR10.
    ''' </summary>
    Friend WithEvents cmbShowR1 As System.Windows.Forms.ComboBox
    ''' <summary>
    ''' A ComboBox's SelectedIndex is -1 while nothing is chosen. SelectedIndexChanged also fires
    ''' when code sets SelectedIndex or SelectedItem, so setting a round's combo from code runs the
    ''' same handlers as a user's choice.
    ''' </summary>
    Friend WithEvents cmbShowR2 As System.Windows.Forms.ComboBox
    Friend WithEvents cmbShowR4 As System.Windows.Forms.ComboBox
    Friend WithEvents cmbShowR3 As System.Windows.Forms.ComboBox
    ''' <summary>
    ''' Button4 is declared before round four's boxes, while Button3 follows round three's boxes.
    ''' Declaration position therefore does not show which round a button belongs to.
    ''' </summary>
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents R4RoundDate As System.Windows.Forms.TextBox
    Friend WithEvents R4S18 As System.Windows.Forms.TextBox
    Friend WithEvents R4S17 As System.Windows.Forms.TextBox
    Friend WithEvents R4S16 As System.Windows.Forms.TextBox
    Friend WithEvents R4S15 As System.Windows.Forms.TextBox
    Friend WithEvents R4S14 As System.Windows.Forms.TextBox
    Friend WithEvents R4S13 As System.Windows.Forms.TextBox
    Friend WithEvents R4S12 As System.Windows.Forms.TextBox
    Friend WithEvents R4SFscore As System.Windows.Forms.TextBox
    Friend WithEvents R4Mode As System.Windows.Forms.TextBox
    Friend WithEvents R4S11 As System.Windows.Forms.TextBox
    Friend WithEvents R4S10 As System.Windows.Forms.TextBox
    Friend WithEvents R4S9 As System.Windows.Forms.TextBox
    Friend WithEvents R4S8 As System.Windows.Forms.TextBox
    Friend WithEvents R4S7 As System.Windows.Forms.TextBox
    Friend WithEvents R4S6 As System.Windows.Forms.TextBox
    Friend WithEvents R4S5 As System.Windows.Forms.TextBox
    Friend WithEvents R4S4 As System.Windows.Forms.TextBox
    Friend WithEvents R4S3 As System.Windows.Forms.TextBox
    Friend WithEvents R4S2 As System.Windows.Forms.TextBox
    Friend WithEvents R4S1 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Round three's set is declared after round four's. The order of rounds in the declarations
    ''' does not match their numbers.
    ''' </summary>
    Friend WithEvents R3RoundDate As System.Windows.Forms.TextBox
    Friend WithEvents R3S18 As System.Windows.Forms.TextBox
    Friend WithEvents R3S17 As System.Windows.Forms.TextBox
    Friend WithEvents R3S16 As System.Windows.Forms.TextBox
    Friend WithEvents R3S15 As System.Windows.Forms.TextBox
    Friend WithEvents R3S14 As System.Windows.Forms.TextBox
    Friend WithEvents R3S13 As System.Windows.Forms.TextBox
    Friend WithEvents R3S12 As System.Windows.Forms.TextBox
    Friend WithEvents R3SFscore As System.Windows.Forms.TextBox
    Friend WithEvents R3Mode As System.Windows.Forms.TextBox
    Friend WithEvents R3S11 As System.Windows.Forms.TextBox
    Friend WithEvents R3S10 As System.Windows.Forms.TextBox
    Friend WithEvents R3S9 As System.Windows.Forms.TextBox
    Friend WithEvents R3S8 As System.Windows.Forms.TextBox
    Friend WithEvents R3S7 As System.Windows.Forms.TextBox
    Friend WithEvents R3S6 As System.Windows.Forms.TextBox
    Friend WithEvents R3S5 As System.Windows.Forms.TextBox
    Friend WithEvents R3S4 As System.Windows.Forms.TextBox
    Friend WithEvents R3S3 As System.Windows.Forms.TextBox
    Friend WithEvents R3S2 As System.Windows.Forms.TextBox
    Friend WithEvents R3S1 As System.Windows.Forms.TextBox
    Friend WithEvents Button3 As System.Windows.Forms.Button
    ''' <summary>
    ''' Combos for rounds five and six are declared in reverse, R6 before R5, matching the
    ''' R4-before-R3 pattern above. Nothing depends on this order.
    ''' </summary>
    Friend WithEvents cmbShowR6 As System.Windows.Forms.ComboBox
    Friend WithEvents cmbShowR5 As System.Windows.Forms.ComboBox
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents R6RoundDate As System.Windows.Forms.TextBox
    Friend WithEvents R6S18 As System.Windows.Forms.TextBox
    Friend WithEvents R6S17 As System.Windows.Forms.TextBox
    Friend WithEvents R6S16 As System.Windows.Forms.TextBox
    Friend WithEvents R6S15 As System.Windows.Forms.TextBox
    Friend WithEvents R6S14 As System.Windows.Forms.TextBox
    Friend WithEvents R6S13 As System.Windows.Forms.TextBox
    Friend WithEvents R6S12 As System.Windows.Forms.TextBox
    Friend WithEvents R6SFscore As System.Windows.Forms.TextBox
    Friend WithEvents R6Mode As System.Windows.Forms.TextBox
    Friend WithEvents R6S11 As System.Windows.Forms.TextBox
    Friend WithEvents R6S10 As System.Windows.Forms.TextBox
    Friend WithEvents R6S9 As System.Windows.Forms.TextBox
    Friend WithEvents R6S8 As System.Windows.Forms.TextBox
    Friend WithEvents R6S7 As System.Windows.Forms.TextBox
    Friend WithEvents R6S6 As System.Windows.Forms.TextBox
    Friend WithEvents R6S5 As System.Windows.Forms.TextBox
    Friend WithEvents R6S4 As System.Windows.Forms.TextBox
    Friend WithEvents R6S3 As System.Windows.Forms.TextBox
    Friend WithEvents R6S2 As System.Windows.Forms.TextBox
    Friend WithEvents R6S1 As System.Windows.Forms.TextBox
    Friend WithEvents R5RoundDate As System.Windows.Forms.TextBox
    Friend WithEvents R5S18 As System.Windows.Forms.TextBox
    Friend WithEvents R5S17 As System.Windows.Forms.TextBox
    Friend WithEvents R5S16 As System.Windows.Forms.TextBox
    Friend WithEvents R5S15 As System.Windows.Forms.TextBox
    Friend WithEvents R5S14 As System.Windows.Forms.TextBox
    Friend WithEvents R5S13 As System.Windows.Forms.TextBox
    Friend WithEvents R5S12 As System.Windows.Forms.TextBox
    Friend WithEvents R5SFscore As System.Windows.Forms.TextBox
    Friend WithEvents R5Mode As System.Windows.Forms.TextBox
    Friend WithEvents R5S11 As System.Windows.Forms.TextBox
    Friend WithEvents R5S10 As System.Windows.Forms.TextBox
    Friend WithEvents R5S9 As System.Windows.Forms.TextBox
    Friend WithEvents R5S8 As System.Windows.Forms.TextBox
    Friend WithEvents R5S7 As System.Windows.Forms.TextBox
    Friend WithEvents R5S6 As System.Windows.Forms.TextBox
    Friend WithEvents R5S5 As System.Windows.Forms.TextBox
    Friend WithEvents R5S4 As System.Windows.Forms.TextBox
    Friend WithEvents R5S3 As System.Windows.Forms.TextBox
    Friend WithEvents R5S2 As System.Windows.Forms.TextBox
    Friend WithEvents R5S1 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Friend access lets any code in the same assembly read or replace this button, as with every
    ''' control field here, so other forms can reach round controls directly through a Form1
    ''' instance.
    ''' </summary>
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents cmbShowR8 As System.Windows.Forms.ComboBox
    Friend WithEvents cmbShowR7 As System.Windows.Forms.ComboBox
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents R8RoundDate As System.Windows.Forms.TextBox
    Friend WithEvents R8S18 As System.Windows.Forms.TextBox
    Friend WithEvents R8S17 As System.Windows.Forms.TextBox
    Friend WithEvents R8S16 As System.Windows.Forms.TextBox
    Friend WithEvents R8S15 As System.Windows.Forms.TextBox
    Friend WithEvents R8S14 As System.Windows.Forms.TextBox
    Friend WithEvents R8S13 As System.Windows.Forms.TextBox
    Friend WithEvents R8S12 As System.Windows.Forms.TextBox
    Friend WithEvents R8SFscore As System.Windows.Forms.TextBox
    Friend WithEvents R8Mode As System.Windows.Forms.TextBox
    Friend WithEvents R8S11 As System.Windows.Forms.TextBox
    Friend WithEvents R8S10 As System.Windows.Forms.TextBox
    Friend WithEvents R8S9 As System.Windows.Forms.TextBox
    Friend WithEvents R8S8 As System.Windows.Forms.TextBox
    Friend WithEvents R8S7 As System.Windows.Forms.TextBox
    Friend WithEvents R8S6 As System.Windows.Forms.TextBox
    Friend WithEvents R8S5 As System.Windows.Forms.TextBox
    Friend WithEvents R8S4 As System.Windows.Forms.TextBox
    Friend WithEvents R8S3 As System.Windows.Forms.TextBox
    Friend WithEvents R8S2 As System.Windows.Forms.TextBox
    Friend WithEvents R8S1 As System.Windows.Forms.TextBox
    Friend WithEvents R7RoundDate As System.Windows.Forms.TextBox
    Friend WithEvents R7S18 As System.Windows.Forms.TextBox
    Friend WithEvents R7S17 As System.Windows.Forms.TextBox
    Friend WithEvents R7S16 As System.Windows.Forms.TextBox
    Friend WithEvents R7S15 As System.Windows.Forms.TextBox
    Friend WithEvents R7S14 As System.Windows.Forms.TextBox
    Friend WithEvents R7S13 As System.Windows.Forms.TextBox
    Friend WithEvents R7S12 As System.Windows.Forms.TextBox
    Friend WithEvents R7SFscore As System.Windows.Forms.TextBox
    Friend WithEvents R7Mode As System.Windows.Forms.TextBox
    Friend WithEvents R7S11 As System.Windows.Forms.TextBox
    Friend WithEvents R7S10 As System.Windows.Forms.TextBox
    Friend WithEvents R7S9 As System.Windows.Forms.TextBox
    Friend WithEvents R7S8 As System.Windows.Forms.TextBox
    Friend WithEvents R7S7 As System.Windows.Forms.TextBox
    Friend WithEvents R7S6 As System.Windows.Forms.TextBox
    Friend WithEvents R7S5 As System.Windows.Forms.TextBox
    Friend WithEvents R7S4 As System.Windows.Forms.TextBox
    Friend WithEvents R7S3 As System.Windows.Forms.TextBox
    Friend WithEvents R7S2 As System.Windows.Forms.TextBox
    Friend WithEvents R7S1 As System.Windows.Forms.TextBox
    Friend WithEvents Button7 As System.Windows.Forms.Button
    ''' <summary>
    ''' The combos for rounds nine and ten follow the same one-combo-per-round naming. A name built
    ''' as "cmbShowR" &amp; n gives "cmbShowR10" for n = 10, with two digits, so code that slices
    ''' the name by fixed length must allow for it.
    ''' </summary>
    Friend WithEvents cmbShowR10 As System.Windows.Forms.ComboBox
    Friend WithEvents cmbShowR9 As System.Windows.Forms.ComboBox
    Friend WithEvents Button10 As System.Windows.Forms.Button
    ''' <summary>
    ''' Round ten's names have a two-digit round number. A name such as "R10S1" starts with "R1", so
    ''' a StartsWith("R1") test meant for round one also matches every round-ten box.
    ''' </summary>
    Friend WithEvents R10RoundDate As System.Windows.Forms.TextBox
    Friend WithEvents R10S18 As System.Windows.Forms.TextBox
    Friend WithEvents R10S17 As System.Windows.Forms.TextBox
    Friend WithEvents R10S16 As System.Windows.Forms.TextBox
    Friend WithEvents R10S15 As System.Windows.Forms.TextBox
    Friend WithEvents R10S14 As System.Windows.Forms.TextBox
    Friend WithEvents R10S13 As System.Windows.Forms.TextBox
    Friend WithEvents R10S12 As System.Windows.Forms.TextBox
    Friend WithEvents R10SFscore As System.Windows.Forms.TextBox
    Friend WithEvents R10Mode As System.Windows.Forms.TextBox
    Friend WithEvents R10S11 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' A PictureBox shows whatever is assigned to Image. Assigning a new Image does not dispose the
    ''' previous one, so code that swaps images repeatedly has to dispose the old one itself.
    ''' </summary>
    Friend WithEvents PictureBox5 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox6 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox7 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox8 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox9 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox10 As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' Declared WithEvents like the other buttons. Its Click handler is bound the same way, through
    ''' a Handles clause on this field.
    ''' </summary>
    Friend WithEvents About As System.Windows.Forms.Button
    Friend WithEvents Label32 As System.Windows.Forms.Label

    ''' <summary>
    ''' intIndex is a plain instance field, not a control. It starts at 0 for each new Form1 and
    ''' keeps its value between event handlers. Handlers run one at a time on the form's UI thread,
    ''' so each sees what the previous one left.
    ''' </summary>
    Private intIndex As Integer
    ''' <summary>
    ''' intStrokeIndex starts at 0, but hole boxes are numbered from 1. Building a name from the
    ''' starting value, "R1S" &amp; 0, gives "R1S0", which matches no box.
    ''' </summary>
    Private intStrokeIndex As Integer
    ''' <summary>
    ''' strBoxName starts as Nothing. The designer sets each control's Name to its field name, so
    ''' "R" &amp; 3 &amp; "S" &amp; 7 gives "R3S7", which matches that box. Controls.Find(name,
    ''' True) searches nested containers, while Controls(name) checks direct children only.
    ''' </summary>
    Private strBoxName As String

End Class
