Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' WithEvents lets methods attach to these controls with Handles. Assigning a different control
    ''' to one of these fields moves those handlers to the new control, and assigning Nothing
    ''' detaches them. Friend makes every field reachable from anywhere in the assembly, not only
    ''' from this form.
    ''' </summary>
    Friend WithEvents InputvlTxt As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Every WithEvents field in this class reads Nothing until a control is assigned to it, so
    ''' reading a member such as Text before then raises a NullReferenceException. The order of
    ''' these declarations has no effect on layout, tab order or drawing order. Those come from each
    ''' control's properties and from the order in which controls were added to their parent's
    ''' Controls collection.
    ''' </summary>
    Friend WithEvents OutputvlTxt As System.Windows.Forms.TextBox
    ''' <summary>
    ''' A GroupBox is a container. A control whose Parent is this box takes its Location from the
    ''' box's top-left corner rather than the form's, and setting the box's Visible or Enabled to
    ''' False hides or disables every control inside it.
    ''' </summary>
    Friend WithEvents GroupBox9 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' A clause such as Handles Button5.Click only compiles while this field stays WithEvents and
    ''' keeps a type that has that event. A handler attached with AddHandler instead belongs to the
    ''' control object, not the field, so it stays on the old control when the field is reassigned,
    ''' unlike a Handles handler.
    ''' </summary>
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents OutputvlLb As System.Windows.Forms.Label
    ''' <summary>
    ''' ListBox entries are held in Items as Object, so a selected entry must be turned back into
    ''' text or a number before use. While nothing is selected, SelectedIndex is -1 and SelectedItem
    ''' is Nothing. Setting SelectedIndex to anything outside -1 to Items.Count - 1 raises
    ''' ArgumentOutOfRangeException.
    ''' </summary>
    Friend WithEvents OutputenLis As System.Windows.Forms.ListBox
    Friend WithEvents InputenLis As System.Windows.Forms.ListBox
    Friend WithEvents GroupBox10 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' A TextBox gives its content only as a String through Text. Setting Text from code raises
    ''' TextChanged just as typing does, so a TextChanged handler also runs for values written by
    ''' the program. MaxLength limits only typed or pasted text, not text set through the Text
    ''' property.
    ''' </summary>
    Friend WithEvents InputenTxt As System.Windows.Forms.TextBox
    Friend WithEvents OutputenTxt As System.Windows.Forms.TextBox
    ''' <summary>
    ''' A Label cannot take focus. With UseMnemonic on, which is its default, an ampersand in its
    ''' Text underlines the next letter, and that access key moves focus to the next control in tab
    ''' order. A literal ampersand has to be written as two.
    ''' </summary>
    Friend WithEvents InputenLb As System.Windows.Forms.Label
    Friend WithEvents OutputvlLis As System.Windows.Forms.ListBox
    Friend WithEvents OutputenLb As System.Windows.Forms.Label
    ''' <summary>
    ''' The number in GroupBox8, GroupBox7 and the other numbered names ties them to no tab or
    ''' control. Which controls a box holds is decided only by the Parent each control is given.
    ''' </summary>
    Friend WithEvents GroupBox8 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents InputvlLb As System.Windows.Forms.Label
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents InputdenLis As System.Windows.Forms.ListBox
    Friend WithEvents OutputdenLis As System.Windows.Forms.ListBox
    Friend WithEvents InputdenTxt As System.Windows.Forms.TextBox
    Friend WithEvents InputvlLis As System.Windows.Forms.ListBox
    Friend WithEvents OutputdenTxt As System.Windows.Forms.TextBox
    Friend WithEvents InputdenLb As System.Windows.Forms.Label
    Friend WithEvents OutputdenLb As System.Windows.Forms.Label
    Friend WithEvents OutputvaLb As System.Windows.Forms.Label
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents OutputvaTxt As System.Windows.Forms.TextBox
    ''' <summary>
    ''' InputArealis and OutputArealis end in a lowercase lis, where most list fields end in Lis.
    ''' Because identifiers ignore case, code written with either spelling reaches the same field,
    ''' so a case-sensitive text search for one spelling can miss uses written with the other.
    ''' </summary>
    Friend WithEvents InputArealis As System.Windows.Forms.ListBox
    Friend WithEvents OutputArealis As System.Windows.Forms.ListBox
    Friend WithEvents AreainTxt As System.Windows.Forms.TextBox
    Friend WithEvents AreaoutTxt As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox12 As System.Windows.Forms.GroupBox
    Friend WithEvents AreainLb As System.Windows.Forms.Label
    Friend WithEvents AreaoutLb As System.Windows.Forms.Label
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents OutputvaLis As System.Windows.Forms.ListBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents AngoutTxt As System.Windows.Forms.TextBox
    Friend WithEvents InputvaLb As System.Windows.Forms.Label
    Friend WithEvents AnginTxt As System.Windows.Forms.TextBox
    Friend WithEvents AnginLb As System.Windows.Forms.Label
    Friend WithEvents AngoutLb As System.Windows.Forms.Label
    ''' <summary>
    ''' PerformClick raises Click from code in the same way a mouse click does, and a focused button
    ''' also raises Click on Space or Enter. A Click handler therefore cannot tell how it was
    ''' triggered.
    ''' </summary>
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button6 As System.Windows.Forms.Button
    ''' <summary>
    ''' Setting Visible to False on a TabPage does not remove its tab header. A page drops out of
    ''' view only when it is removed from its TabControl's TabPages collection. Inserting it again
    ''' puts it at whatever index is given, which shifts the SelectedIndex of every page after it.
    ''' </summary>
    Friend WithEvents Volume As System.Windows.Forms.TabPage
    Friend WithEvents ViscosityKinematic As System.Windows.Forms.TabPage
    Friend WithEvents VelocityLinear As System.Windows.Forms.TabPage
    Friend WithEvents InputvaTxt As System.Windows.Forms.TextBox
    Friend WithEvents VelocityAngular As System.Windows.Forms.TabPage
    Friend WithEvents Torque As System.Windows.Forms.TabPage
    Friend WithEvents ThermalConductivity As System.Windows.Forms.TabPage
    Friend WithEvents SurfaceTension As System.Windows.Forms.TabPage
    Friend WithEvents Stress As System.Windows.Forms.TabPage
    Friend WithEvents Pressure As System.Windows.Forms.TabPage
    Friend WithEvents Power As System.Windows.Forms.TabPage
    Friend WithEvents Momentum As System.Windows.Forms.TabPage
    Friend WithEvents MomentInertia As System.Windows.Forms.TabPage
    Friend WithEvents Mass As System.Windows.Forms.TabPage
    ''' <summary>
    ''' Length is a member of Form1, so inside the form an unqualified Length means this TabPage. A
    ''' string's length still needs the dotted form, as in Inp.Length, which is unaffected.
    ''' </summary>
    Friend WithEvents Length As System.Windows.Forms.TabPage
    Friend WithEvents HeatRate As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox11 As System.Windows.Forms.GroupBox
    Friend WithEvents HeatTransferCoefficient As System.Windows.Forms.TabPage
    Friend WithEvents HeatFlux As System.Windows.Forms.TabPage
    Friend WithEvents HeatCapacity As System.Windows.Forms.TabPage
    Friend WithEvents Frequency As System.Windows.Forms.TabPage
    Friend WithEvents Force As System.Windows.Forms.TabPage
    Friend WithEvents Flow As System.Windows.Forms.TabPage
    ''' <summary>
    ''' Items.Add accepts duplicates, and Items.IndexOf returns the index of the first equal entry.
    ''' For example, in a list holding the same text at positions 2 and 5, IndexOf gives 2 for both.
    ''' </summary>
    Friend WithEvents InputvaLis As System.Windows.Forms.ListBox
    Friend WithEvents MassFlow As System.Windows.Forms.TabPage
    Friend WithEvents Entropy As System.Windows.Forms.TabPage
    Friend WithEvents EnthalpyVol As System.Windows.Forms.TabPage
    Friend WithEvents OutputentmLb As System.Windows.Forms.Label
    Friend WithEvents Enthalpy As System.Windows.Forms.TabPage
    Friend WithEvents Energy As System.Windows.Forms.TabPage
    Friend WithEvents Density As System.Windows.Forms.TabPage
    Friend WithEvents InputentmLb As System.Windows.Forms.Label
    Friend WithEvents Area As System.Windows.Forms.TabPage
    ''' <summary>
    ''' Visual Basic identifiers are not case-sensitive. A new field named AccoutLb or AccinLb would
    ''' clash with these two rather than sit beside them.
    ''' </summary>
    Friend WithEvents Accoutlb As System.Windows.Forms.Label
    Friend WithEvents Accinlb As System.Windows.Forms.Label
    ''' <summary>
    ''' ConvertBtn has a descriptive name where the other buttons are numbered, but nothing in this
    ''' declaration ties it to any tab. What happens on its Click depends only on the handlers
    ''' attached to it.
    ''' </summary>
    Friend WithEvents ConvertBtn As System.Windows.Forms.Button
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents OutputTxt As System.Windows.Forms.TextBox
    Friend WithEvents InputTxt As System.Windows.Forms.TextBox
    ''' <summary>
    ''' OutputAng and InputAng are ListBox fields without the Lis ending that the other lists use,
    ''' so a search for lists by that ending misses them.
    ''' </summary>
    Friend WithEvents OutputAng As System.Windows.Forms.ListBox
    Friend WithEvents OutputentmTxt As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents InputAng As System.Windows.Forms.ListBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents InputentmTxt As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Controls on a TabPage that is not selected still exist and keep their Text and selection.
    ''' Values entered on one page therefore remain when the user switches away and back.
    ''' </summary>
    Friend WithEvents Angle As System.Windows.Forms.TabPage
    Friend WithEvents InputBx As System.Windows.Forms.GroupBox
    Friend WithEvents OutputLis As System.Windows.Forms.ListBox
    Friend WithEvents InputLis As System.Windows.Forms.ListBox
    Friend WithEvents GroupBox13 As System.Windows.Forms.GroupBox
    Friend WithEvents OutputBx As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' AccelerationTb ends in Tb while the other TabPage fields have no ending, so a search for
    ''' pages by name pattern treats it differently from the rest.
    ''' </summary>
    Friend WithEvents AccelerationTb As System.Windows.Forms.TabPage
    ''' <summary>
    ''' Every TabPage field above is a separate control from TabControl1. Which page shows at run
    ''' time is read from TabControl1, not from these fields.
    ''' </summary>
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    ''' <summary>
    ''' Setting Sorted to True on a ListBox reorders Items and places later additions in sorted
    ''' position. An index saved before an Add may then point to a different entry afterward.
    ''' </summary>
    Friend WithEvents InputentmLis As System.Windows.Forms.ListBox
    Friend WithEvents InputvolTxt As System.Windows.Forms.TextBox

    ''' <summary>
    ''' Controls must be read and changed on the thread that created them. Code on another thread
    ''' that touches this or any other control field here has to go through Invoke or BeginInvoke,
    ''' or InvalidOperationException is raised when cross-thread checking is on, as it is under the
    ''' debugger.
    ''' </summary>
    Friend WithEvents OutputvolLis As System.Windows.Forms.ListBox
    Friend WithEvents GroupBox62 As System.Windows.Forms.GroupBox
    Friend WithEvents InputvolLb As System.Windows.Forms.Label
    Friend WithEvents OutputvolLb As System.Windows.Forms.Label
    Friend WithEvents InputvolLis As System.Windows.Forms.ListBox
    Friend WithEvents GroupBox61 As System.Windows.Forms.GroupBox
    Friend WithEvents OutputvolTxt As System.Windows.Forms.TextBox
    ''' <summary>
    ''' A WithEvents field acts as a property. Passing Button31, or any field here, to a ByRef
    ''' parameter copies the value back on return, and that assignment runs the handler rewiring
    ''' again even when the control did not change.
    ''' </summary>
    Friend WithEvents Button31 As System.Windows.Forms.Button
    Friend WithEvents OutputviskLis As System.Windows.Forms.ListBox
    Friend WithEvents GroupBox60 As System.Windows.Forms.GroupBox
    Friend WithEvents InputviskTxt As System.Windows.Forms.TextBox
    Friend WithEvents InputviskLb As System.Windows.Forms.Label
    Friend WithEvents OutputviskLb As System.Windows.Forms.Label
    Friend WithEvents InputviskLis As System.Windows.Forms.ListBox
    Friend WithEvents GroupBox59 As System.Windows.Forms.GroupBox
    Friend WithEvents OutputviskTxt As System.Windows.Forms.TextBox
    Friend WithEvents Button30 As System.Windows.Forms.Button
    Friend WithEvents OutputvisaLis As System.Windows.Forms.ListBox
    Friend WithEvents GroupBox58 As System.Windows.Forms.GroupBox
    Friend WithEvents InputvisaTxt As System.Windows.Forms.TextBox
    Friend WithEvents InputvisaLb As System.Windows.Forms.Label
    Friend WithEvents OutputvisaLb As System.Windows.Forms.Label
    Friend WithEvents InputvisaLis As System.Windows.Forms.ListBox
    Friend WithEvents GroupBox57 As System.Windows.Forms.GroupBox
    Friend WithEvents OutputvisaTxt As System.Windows.Forms.TextBox
    Friend WithEvents Button29 As System.Windows.Forms.Button
    ''' <summary>
    ''' A TabPage draws its caption from its Text property, not from this field name. Renaming the
    ''' field leaves the visible tab unchanged, and changing Text leaves the field name unchanged.
    ''' </summary>
    Friend WithEvents ViscosityAbsolute As System.Windows.Forms.TabPage
    Friend WithEvents InputtmpLis As System.Windows.Forms.ListBox
    Friend WithEvents GroupBox56 As System.Windows.Forms.GroupBox
    Friend WithEvents OutputtmpLis As System.Windows.Forms.ListBox
    Friend WithEvents GroupBox55 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' Converting Text into a number with CSng, Single.Parse or Double.Parse follows the current
    ''' culture, so text such as 1,5 and 1.5 reads differently under different system settings.
    ''' Single.TryParse returns False instead of throwing on text it cannot read.
    ''' </summary>
    Friend WithEvents InputtmpTxt As System.Windows.Forms.TextBox
    Friend WithEvents OutputtmpTxt As System.Windows.Forms.TextBox
    Friend WithEvents Button28 As System.Windows.Forms.Button
    Friend WithEvents InputtmpLb As System.Windows.Forms.Label
    Friend WithEvents OutputtmpLb As System.Windows.Forms.Label
    Friend WithEvents Temperature As System.Windows.Forms.TabPage
    Friend WithEvents OutputtoTxt As System.Windows.Forms.TextBox
    Friend WithEvents Button27 As System.Windows.Forms.Button
    Friend WithEvents InputtoLb As System.Windows.Forms.Label
    Friend WithEvents OutputtoLb As System.Windows.Forms.Label
    Friend WithEvents InputtoLis As System.Windows.Forms.ListBox
    Friend WithEvents GroupBox54 As System.Windows.Forms.GroupBox
    Friend WithEvents OutputtoLis As System.Windows.Forms.ListBox
    Friend WithEvents GroupBox53 As System.Windows.Forms.GroupBox
    Friend WithEvents InputtoTxt As System.Windows.Forms.TextBox
    Friend WithEvents OutputthTxt As System.Windows.Forms.TextBox
    Friend WithEvents Button26 As System.Windows.Forms.Button
    Friend WithEvents InputthLb As System.Windows.Forms.Label
    Friend WithEvents OutputthLb As System.Windows.Forms.Label
    Friend WithEvents InputthLis As System.Windows.Forms.ListBox
    Friend WithEvents GroupBox52 As System.Windows.Forms.GroupBox
    Friend WithEvents OutputthLis As System.Windows.Forms.ListBox
    Friend WithEvents GroupBox51 As System.Windows.Forms.GroupBox
    Friend WithEvents InputthTxt As System.Windows.Forms.TextBox
    Friend WithEvents InputsuLis As System.Windows.Forms.ListBox
    Friend WithEvents GroupBox50 As System.Windows.Forms.GroupBox
    Friend WithEvents OutputsuLis As System.Windows.Forms.ListBox
    Friend WithEvents GroupBox49 As System.Windows.Forms.GroupBox
    Friend WithEvents InputsuTxt As System.Windows.Forms.TextBox
    Friend WithEvents OutputsuTxt As System.Windows.Forms.TextBox
    Friend WithEvents Button25 As System.Windows.Forms.Button
    Friend WithEvents InputsuLb As System.Windows.Forms.Label
    Friend WithEvents OutputsuLb As System.Windows.Forms.Label
    Friend WithEvents InputstLis As System.Windows.Forms.ListBox
    Friend WithEvents GroupBox48 As System.Windows.Forms.GroupBox
    Friend WithEvents OutputstLis As System.Windows.Forms.ListBox
    Friend WithEvents GroupBox47 As System.Windows.Forms.GroupBox
    Friend WithEvents InputstTxt As System.Windows.Forms.TextBox
    Friend WithEvents OutputstTxt As System.Windows.Forms.TextBox
    Friend WithEvents Button24 As System.Windows.Forms.Button
    Friend WithEvents InputstLb As System.Windows.Forms.Label
    Friend WithEvents OutputstLb As System.Windows.Forms.Label
    ''' <summary>
    ''' SelectedIndexChanged fires when code sets SelectedIndex as well as when the user clicks an
    ''' entry, so a handler on it can also run in the middle of the program's own updates to the
    ''' list.
    ''' </summary>
    Friend WithEvents InputprLis As System.Windows.Forms.ListBox
    Friend WithEvents GroupBox46 As System.Windows.Forms.GroupBox
    Friend WithEvents OutputprLis As System.Windows.Forms.ListBox
    Friend WithEvents GroupBox45 As System.Windows.Forms.GroupBox
    Friend WithEvents InputprTxt As System.Windows.Forms.TextBox
    Friend WithEvents OutputprTxt As System.Windows.Forms.TextBox
    Friend WithEvents Button23 As System.Windows.Forms.Button
    Friend WithEvents InputprLb As System.Windows.Forms.Label
    Friend WithEvents OutputprLb As System.Windows.Forms.Label
    Friend WithEvents InputpoLis As System.Windows.Forms.ListBox
    Friend WithEvents GroupBox44 As System.Windows.Forms.GroupBox
    Friend WithEvents OutputpoLis As System.Windows.Forms.ListBox
    Friend WithEvents GroupBox43 As System.Windows.Forms.GroupBox
    Friend WithEvents InputpoTxt As System.Windows.Forms.TextBox
    Friend WithEvents OutputpoTxt As System.Windows.Forms.TextBox
    Friend WithEvents Button22 As System.Windows.Forms.Button
    Friend WithEvents InputpoLb As System.Windows.Forms.Label
    Friend WithEvents OutputpoLb As System.Windows.Forms.Label
    Friend WithEvents InputmiLis As System.Windows.Forms.ListBox
    Friend WithEvents GroupBox42 As System.Windows.Forms.GroupBox
    Friend WithEvents OutputmiLis As System.Windows.Forms.ListBox
    Friend WithEvents GroupBox41 As System.Windows.Forms.GroupBox
    Friend WithEvents InputmiTxt As System.Windows.Forms.TextBox
    Friend WithEvents OutputmiTxt As System.Windows.Forms.TextBox
    Friend WithEvents Button21 As System.Windows.Forms.Button
    Friend WithEvents InputmiLb As System.Windows.Forms.Label
    Friend WithEvents OutputmiLb As System.Windows.Forms.Label
    Friend WithEvents OutputmoLis As System.Windows.Forms.ListBox
    Friend WithEvents InputmoLis As System.Windows.Forms.ListBox
    Friend WithEvents InputmoTxt As System.Windows.Forms.TextBox
    Friend WithEvents OutputmoTxt As System.Windows.Forms.TextBox
    Friend WithEvents InputmoLb As System.Windows.Forms.Label
    Friend WithEvents OutputmoLb As System.Windows.Forms.Label
    Friend WithEvents GroupBox40 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox39 As System.Windows.Forms.GroupBox
    Friend WithEvents Button20 As System.Windows.Forms.Button
    ''' <summary>
    ''' InputmLis, InputmiLis, InputmoLis and InputmfLis differ by a single letter. A mistyped
    ''' ending still compiles whenever it lands on another existing field, and then reads the wrong
    ''' control without any error.
    ''' </summary>
    Friend WithEvents InputmLis As System.Windows.Forms.ListBox
    Friend WithEvents GroupBox38 As System.Windows.Forms.GroupBox
    Friend WithEvents OutputmLis As System.Windows.Forms.ListBox
    Friend WithEvents GroupBox37 As System.Windows.Forms.GroupBox
    Friend WithEvents InputmTxt As System.Windows.Forms.TextBox
    Friend WithEvents OutputmTxt As System.Windows.Forms.TextBox
    Friend WithEvents Button19 As System.Windows.Forms.Button
    Friend WithEvents InputmLb As System.Windows.Forms.Label
    Friend WithEvents OutputmLb As System.Windows.Forms.Label
    Friend WithEvents InputlLis As System.Windows.Forms.ListBox
    Friend WithEvents GroupBox36 As System.Windows.Forms.GroupBox
    Friend WithEvents OutputlLis As System.Windows.Forms.ListBox
    Friend WithEvents GroupBox35 As System.Windows.Forms.GroupBox
    Friend WithEvents InputlTxt As System.Windows.Forms.TextBox
    Friend WithEvents OutputlTxt As System.Windows.Forms.TextBox
    Friend WithEvents Button18 As System.Windows.Forms.Button
    Friend WithEvents InputlLb As System.Windows.Forms.Label
    Friend WithEvents OutputlLb As System.Windows.Forms.Label
    Friend WithEvents InputhrLis As System.Windows.Forms.ListBox
    Friend WithEvents InputhrLb As System.Windows.Forms.Label
    Friend WithEvents OutputhrLb As System.Windows.Forms.Label
    Friend WithEvents OutputhrLis As System.Windows.Forms.ListBox
    Friend WithEvents InputhrTxt As System.Windows.Forms.TextBox
    Friend WithEvents OutputhrTxt As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox34 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox33 As System.Windows.Forms.GroupBox
    Friend WithEvents Button17 As System.Windows.Forms.Button
    Friend WithEvents OutputhtLb As System.Windows.Forms.Label
    Friend WithEvents OutputhtTxt As System.Windows.Forms.TextBox
    Friend WithEvents InputhtLis As System.Windows.Forms.ListBox
    Friend WithEvents InputhtLb As System.Windows.Forms.Label
    Friend WithEvents OutputhtLis As System.Windows.Forms.ListBox
    Friend WithEvents InputhtTxt As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox32 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox31 As System.Windows.Forms.GroupBox
    Friend WithEvents Button16 As System.Windows.Forms.Button
    Friend WithEvents InputhfLis As System.Windows.Forms.ListBox
    Friend WithEvents InputhfLb As System.Windows.Forms.Label
    Friend WithEvents OutputhfLb As System.Windows.Forms.Label
    Friend WithEvents OutputhfLis As System.Windows.Forms.ListBox
    Friend WithEvents InputhfTxt As System.Windows.Forms.TextBox
    Friend WithEvents OutputhfTxt As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox30 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox29 As System.Windows.Forms.GroupBox
    Friend WithEvents Button15 As System.Windows.Forms.Button
    Friend WithEvents InputhcLis As System.Windows.Forms.ListBox
    Friend WithEvents OutputhcLis As System.Windows.Forms.ListBox
    Friend WithEvents InputhcTxt As System.Windows.Forms.TextBox
    Friend WithEvents OutputhcTxt As System.Windows.Forms.TextBox
    Friend WithEvents InputhcLb As System.Windows.Forms.Label
    Friend WithEvents OutputhcLb As System.Windows.Forms.Label
    Friend WithEvents GroupBox28 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox27 As System.Windows.Forms.GroupBox
    Friend WithEvents Button14 As System.Windows.Forms.Button
    Friend WithEvents OutputfrLis As System.Windows.Forms.ListBox
    Friend WithEvents GroupBox26 As System.Windows.Forms.GroupBox
    Friend WithEvents InputfrLis As System.Windows.Forms.ListBox
    Friend WithEvents GroupBox25 As System.Windows.Forms.GroupBox
    Friend WithEvents InputfrTxt As System.Windows.Forms.TextBox
    Friend WithEvents OutputfrTxt As System.Windows.Forms.TextBox
    Friend WithEvents Button13 As System.Windows.Forms.Button
    Friend WithEvents InputfrLb As System.Windows.Forms.Label
    Friend WithEvents GroupBox14 As System.Windows.Forms.GroupBox
    Friend WithEvents OutputfrLb As System.Windows.Forms.Label
    Friend WithEvents OutputfoLis As System.Windows.Forms.ListBox
    Friend WithEvents InputfoLis As System.Windows.Forms.ListBox
    Friend WithEvents OutputentmLis As System.Windows.Forms.ListBox
    Friend WithEvents InputfoTxt As System.Windows.Forms.TextBox
    Friend WithEvents OutputfoTxt As System.Windows.Forms.TextBox
    Friend WithEvents InputfoLb As System.Windows.Forms.Label
    Friend WithEvents OutputfoLb As System.Windows.Forms.Label
    ''' <summary>
    ''' Button numbers do not follow declaration order here, since Button8 comes after Button13 and
    ''' before Button12. The button declared nearest a set of inputs in this list is not necessarily
    ''' the one used with them.
    ''' </summary>
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents GroupBox24 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox23 As System.Windows.Forms.GroupBox
    Friend WithEvents Button12 As System.Windows.Forms.Button
    Friend WithEvents GroupBox15 As System.Windows.Forms.GroupBox
    Friend WithEvents OutputmfLis As System.Windows.Forms.ListBox
    Friend WithEvents InputmfLis As System.Windows.Forms.ListBox
    Friend WithEvents InputmfTxt As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox16 As System.Windows.Forms.GroupBox
    Friend WithEvents OutputmfTxt As System.Windows.Forms.TextBox
    Friend WithEvents InputmfLb As System.Windows.Forms.Label
    Friend WithEvents OutputmfLb As System.Windows.Forms.Label
    Friend WithEvents GroupBox22 As System.Windows.Forms.GroupBox
    Friend WithEvents InputentvLb As System.Windows.Forms.Label
    Friend WithEvents GroupBox21 As System.Windows.Forms.GroupBox
    Friend WithEvents Button11 As System.Windows.Forms.Button
    ''' <summary>
    ''' Controls inside the form's Controls tree are disposed along with the form. A control
    ''' assigned to one of these fields but never added to any Controls collection is not, and keeps
    ''' its window handle until it is disposed directly.
    ''' </summary>
    Friend WithEvents OutputflLis As System.Windows.Forms.ListBox
    Friend WithEvents OutputentvTxt As System.Windows.Forms.TextBox
    Friend WithEvents InputflLis As System.Windows.Forms.ListBox
    Friend WithEvents InputflTxt As System.Windows.Forms.TextBox
    Friend WithEvents OutputflTxt As System.Windows.Forms.TextBox
    Friend WithEvents InputentvLis As System.Windows.Forms.ListBox
    Friend WithEvents InputflLb As System.Windows.Forms.Label
    Friend WithEvents OutputflLb As System.Windows.Forms.Label
    Friend WithEvents GroupBox20 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox19 As System.Windows.Forms.GroupBox
    Friend WithEvents OutputentvLb As System.Windows.Forms.Label
    Friend WithEvents Button10 As System.Windows.Forms.Button
    Friend WithEvents OutputentrLis As System.Windows.Forms.ListBox
    Friend WithEvents GroupBox18 As System.Windows.Forms.GroupBox
    Friend WithEvents InputentrLis As System.Windows.Forms.ListBox
    Friend WithEvents InputentvTxt As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox17 As System.Windows.Forms.GroupBox
    Friend WithEvents InputentrTxt As System.Windows.Forms.TextBox
    Friend WithEvents OutputentrTxt As System.Windows.Forms.TextBox
    Friend WithEvents OutputentvLis As System.Windows.Forms.ListBox
    Friend WithEvents Button9 As System.Windows.Forms.Button
    Friend WithEvents InputentrLb As System.Windows.Forms.Label
    ''' <summary>
    ''' With AutoSize on, a Label grows to fit its Text, so longer text written to it at run time
    ''' can run into neighbouring controls. With AutoSize off, the text is cut at the label's
    ''' bounds.
    ''' </summary>
    Friend WithEvents OutputentrLb As System.Windows.Forms.Label
    ''' <summary>
    ''' Inp is a String, so it can hold empty or non-numeric text. Turning it into a number needs a
    ''' conversion that can fail on such text.
    ''' </summary>
    Private Inp As String
    ''' <summary>
    ''' Outp is a Single, which keeps only about 7 significant digits. For example, 123456789 is
    ''' stored as 123456792, and 0.1 becomes 0.100000001. Single arithmetic that goes beyond about
    ''' 3.4E38 gives Infinity rather than an error, and until it is assigned the field reads 0.
    ''' </summary>
    Private Outp As Single
#Region " Windows Form Designer generated code "

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

#End Region

End Class
