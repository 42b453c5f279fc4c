' Declares the controls of one Windows Forms window as Friend WithEvents fields: many labels,
' picture boxes, panels and progress bars, plus group boxes, buttons, a list view, two image
' lists, a tool tip and a tab control with three pages. It also holds two private fields, an Image
' and an Integer angle. These lines only declare fields. Each control field stays Nothing, and the
' angle stays 0, until other code creates or assigns a value.
Imports System.IO.Ports
Imports System.ComponentModel
Imports System.Threading
Imports System.Windows.Forms.DataVisualization
Imports System.Windows.Forms.DataVisualization.Charting

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Form10
    Inherits System.Windows.Forms.Form

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Because these fields are Friend, any code in the same assembly can read them or replace
    ''' them. Because they are WithEvents, a method with a Handles clause on a field is attached to
    ''' whatever control the field holds at the time. Assigning a new control moves those handlers
    ''' to it, and setting the field to Nothing detaches them.
    ''' </summary>
    Friend WithEvents Label154 As System.Windows.Forms.Label
    Friend WithEvents Label155 As System.Windows.Forms.Label
    Friend WithEvents Label156 As System.Windows.Forms.Label
    Friend WithEvents Label157 As System.Windows.Forms.Label
    Friend WithEvents Label158 As System.Windows.Forms.Label
    Friend WithEvents Label159 As System.Windows.Forms.Label
    Friend WithEvents Label160 As System.Windows.Forms.Label
    Friend WithEvents Label161 As System.Windows.Forms.Label
    Friend WithEvents Label162 As System.Windows.Forms.Label
    Friend WithEvents Label163 As System.Windows.Forms.Label
    Friend WithEvents Label164 As System.Windows.Forms.Label
    Friend WithEvents Label165 As System.Windows.Forms.Label
    Friend WithEvents Label168 As System.Windows.Forms.Label
    Friend WithEvents Label169 As System.Windows.Forms.Label
    Friend WithEvents Label170 As System.Windows.Forms.Label
    Friend WithEvents Label171 As System.Windows.Forms.Label
    Friend WithEvents Label172 As System.Windows.Forms.Label
    Friend WithEvents Label191 As System.Windows.Forms.Label
    Friend WithEvents Label192 As System.Windows.Forms.Label
    Friend WithEvents Label193 As System.Windows.Forms.Label
    Friend WithEvents Label194 As System.Windows.Forms.Label
    Friend WithEvents Label195 As System.Windows.Forms.Label
    Friend WithEvents Label196 As System.Windows.Forms.Label
    Friend WithEvents Label197 As System.Windows.Forms.Label
    Friend WithEvents Label198 As System.Windows.Forms.Label
    Friend WithEvents Label199 As System.Windows.Forms.Label
    Friend WithEvents Label200 As System.Windows.Forms.Label
    Friend WithEvents Label201 As System.Windows.Forms.Label
    Friend WithEvents Label202 As System.Windows.Forms.Label
    Friend WithEvents Label203 As System.Windows.Forms.Label
    ''' <summary>
    ''' A PictureBox draws whatever its Image property holds. While that property is Nothing, only
    ''' the box's background is painted.
    ''' </summary>
    Friend WithEvents PictureBox6 As System.Windows.Forms.PictureBox
    Friend WithEvents Label228 As System.Windows.Forms.Label
    Friend WithEvents Label229 As System.Windows.Forms.Label
    Friend WithEvents Label230 As System.Windows.Forms.Label
    Friend WithEvents Label231 As System.Windows.Forms.Label
    ''' <summary>
    ''' A GroupBox is a container. A control is drawn inside it only after being added to its
    ''' Controls collection, and declaring fields next to each other here does not do that.
    ''' </summary>
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents Label204 As System.Windows.Forms.Label
    Friend WithEvents Label205 As System.Windows.Forms.Label
    Friend WithEvents Label206 As System.Windows.Forms.Label
    Friend WithEvents Label207 As System.Windows.Forms.Label
    Friend WithEvents Label208 As System.Windows.Forms.Label
    Friend WithEvents Label209 As System.Windows.Forms.Label
    Friend WithEvents Label210 As System.Windows.Forms.Label
    Friend WithEvents Label211 As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Label212 As System.Windows.Forms.Label
    Friend WithEvents Label213 As System.Windows.Forms.Label
    Friend WithEvents Label214 As System.Windows.Forms.Label
    Friend WithEvents Label215 As System.Windows.Forms.Label
    Friend WithEvents Label216 As System.Windows.Forms.Label
    Friend WithEvents Label217 As System.Windows.Forms.Label
    Friend WithEvents Label220 As System.Windows.Forms.Label
    Friend WithEvents Label221 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label218 As System.Windows.Forms.Label
    Friend WithEvents Label219 As System.Windows.Forms.Label
    Friend WithEvents Label222 As System.Windows.Forms.Label
    Friend WithEvents Label223 As System.Windows.Forms.Label
    Friend WithEvents Label224 As System.Windows.Forms.Label
    Friend WithEvents Label225 As System.Windows.Forms.Label
    Friend WithEvents Label226 As System.Windows.Forms.Label
    Friend WithEvents Label227 As System.Windows.Forms.Label
    Friend WithEvents Label236 As System.Windows.Forms.Label
    Friend WithEvents Label237 As System.Windows.Forms.Label
    Friend WithEvents Label238 As System.Windows.Forms.Label
    Friend WithEvents Label239 As System.Windows.Forms.Label
    ''' <summary>
    ''' Like the other picture boxes, this field can raise events such as Click only after a
    ''' PictureBox object has been assigned to it.
    ''' </summary>
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents Label263 As System.Windows.Forms.Label
    Friend WithEvents Label264 As System.Windows.Forms.Label
    Friend WithEvents Label265 As System.Windows.Forms.Label
    Friend WithEvents Label266 As System.Windows.Forms.Label
    Friend WithEvents Label267 As System.Windows.Forms.Label
    Friend WithEvents Label268 As System.Windows.Forms.Label
    Friend WithEvents Label259 As System.Windows.Forms.Label
    Friend WithEvents Label260 As System.Windows.Forms.Label
    Friend WithEvents Label261 As System.Windows.Forms.Label
    Friend WithEvents Label262 As System.Windows.Forms.Label
    Friend WithEvents Label241 As System.Windows.Forms.Label
    Friend WithEvents Label242 As System.Windows.Forms.Label
    Friend WithEvents Label243 As System.Windows.Forms.Label
    Friend WithEvents Label244 As System.Windows.Forms.Label
    Friend WithEvents Label245 As System.Windows.Forms.Label
    Friend WithEvents Label246 As System.Windows.Forms.Label
    Friend WithEvents Label247 As System.Windows.Forms.Label
    Friend WithEvents Label248 As System.Windows.Forms.Label
    Friend WithEvents Label249 As System.Windows.Forms.Label
    Friend WithEvents Label250 As System.Windows.Forms.Label
    Friend WithEvents Label251 As System.Windows.Forms.Label
    Friend WithEvents Label252 As System.Windows.Forms.Label
    Friend WithEvents Label253 As System.Windows.Forms.Label
    Friend WithEvents Label254 As System.Windows.Forms.Label
    Friend WithEvents Label255 As System.Windows.Forms.Label
    Friend WithEvents Label257 As System.Windows.Forms.Label
    Friend WithEvents Label258 As System.Windows.Forms.Label
    ''' <summary>
    ''' One ToolTip component can supply tips for many controls through SetToolTip. Each control
    ''' keeps its own text, and setting text again for the same control replaces the earlier text.
    ''' </summary>
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    ''' <summary>
    ''' A ProgressBar accepts a Value only between its Minimum and Maximum. Setting a number outside
    ''' that range throws ArgumentOutOfRangeException. For example, with the default range of 0 to
    ''' 100, assigning 101 fails, so callers clamp values before assigning them.
    ''' </summary>
    Friend WithEvents ProgressBar3 As System.Windows.Forms.ProgressBar
    Friend WithEvents Label271 As System.Windows.Forms.Label
    Friend WithEvents Label272 As System.Windows.Forms.Label
    Friend WithEvents Label273 As System.Windows.Forms.Label
    Friend WithEvents Label274 As System.Windows.Forms.Label
    Friend WithEvents Label275 As System.Windows.Forms.Label
    Friend WithEvents Label276 As System.Windows.Forms.Label
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' A Panel is a plain container, and its BackColor or size can be changed at run time to act as
    ''' a simple indicator. Child controls must be in its Controls collection to appear inside it.
    ''' </summary>
    Friend WithEvents Panel34 As System.Windows.Forms.Panel
    Friend WithEvents Panel35 As System.Windows.Forms.Panel
    Friend WithEvents Panel36 As System.Windows.Forms.Panel
    Friend WithEvents Panel37 As System.Windows.Forms.Panel
    Friend WithEvents Panel29 As System.Windows.Forms.Panel
    Friend WithEvents Panel30 As System.Windows.Forms.Panel
    Friend WithEvents Panel31 As System.Windows.Forms.Panel
    Friend WithEvents Panel32 As System.Windows.Forms.Panel
    Friend WithEvents Panel24 As System.Windows.Forms.Panel
    Friend WithEvents Panel25 As System.Windows.Forms.Panel
    Friend WithEvents Panel26 As System.Windows.Forms.Panel
    Friend WithEvents Panel27 As System.Windows.Forms.Panel
    Friend WithEvents Panel19 As System.Windows.Forms.Panel
    Friend WithEvents Panel20 As System.Windows.Forms.Panel
    Friend WithEvents Panel21 As System.Windows.Forms.Panel
    Friend WithEvents Panel22 As System.Windows.Forms.Panel
    ''' <summary>
    ''' Volt1 to Volt4 follow the same ProgressBar range rule. Any reading shown on them has to be
    ''' scaled or clamped into the bar's Minimum to Maximum range before being assigned to Value.
    ''' </summary>
    Friend WithEvents Volt4 As System.Windows.Forms.ProgressBar
    Friend WithEvents Panel33 As System.Windows.Forms.Panel
    Friend WithEvents Volt3 As System.Windows.Forms.ProgressBar
    Friend WithEvents Panel28 As System.Windows.Forms.Panel
    Friend WithEvents Volt2 As System.Windows.Forms.ProgressBar
    Friend WithEvents Panel23 As System.Windows.Forms.Panel
    Friend WithEvents Volt1 As System.Windows.Forms.ProgressBar
    Friend WithEvents Panel14 As System.Windows.Forms.Panel
    Friend WithEvents ProgressBar8 As System.Windows.Forms.ProgressBar
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' A TabControl shows one page at a time. The TabPage fields below appear only after they have
    ''' been added to a TabControl's TabPages collection, in the order they were added.
    ''' </summary>
    Friend WithEvents TabControl2 As System.Windows.Forms.TabControl
    ''' <summary>
    ''' Sonstiges, Analyse and Listen are TabPage fields despite their plain names. Code that
    ''' switches pages can select one through the owning TabControl's SelectedTab.
    ''' </summary>
    Friend WithEvents Sonstiges As System.Windows.Forms.TabPage
    Friend WithEvents Analyse As System.Windows.Forms.TabPage
    Friend WithEvents Panel46 As System.Windows.Forms.Panel
    ''' <summary>
    ''' Each Button raises Click when pressed. Any handler reaches it through a Handles clause on
    ''' the field or an AddHandler call.
    ''' </summary>
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Button18 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button23 As System.Windows.Forms.Button
    Friend WithEvents Listen As System.Windows.Forms.TabPage
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents Label463 As System.Windows.Forms.Label
    ''' <summary>
    ''' A ListView holds its rows in the Items collection. An item's ImageIndex shows a picture only
    ''' when the list view has an ImageList assigned and the index is inside that list.
    ''' </summary>
    Friend WithEvents ListView1 As System.Windows.Forms.ListView
    ''' <summary>
    ''' P_Auf and P_Null are declared as PictureBox fields, so they follow the same Image and event
    ''' rules as the other picture boxes.
    ''' </summary>
    Friend WithEvents P_Auf As System.Windows.Forms.PictureBox
    Friend WithEvents P_Null As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' These progress bars share the same rule as the others: Value must stay inside their own
    ''' Minimum to Maximum range, and each bar can have a different range.
    ''' </summary>
    Friend WithEvents ProgressBar10 As System.Windows.Forms.ProgressBar
    Friend WithEvents ProgressBar11 As System.Windows.Forms.ProgressBar
    Friend WithEvents ProgressBar12 As System.Windows.Forms.ProgressBar
    Friend WithEvents ProgressBar13 As System.Windows.Forms.ProgressBar
    Friend WithEvents ProgressBar9 As System.Windows.Forms.ProgressBar
    Friend WithEvents ProgressBar7 As System.Windows.Forms.ProgressBar
    Friend WithEvents ProgressBar6 As System.Windows.Forms.ProgressBar
    Friend WithEvents ProgressBar2 As System.Windows.Forms.ProgressBar
    Friend WithEvents Label422 As System.Windows.Forms.Label
    Friend WithEvents Label428 As System.Windows.Forms.Label
    Friend WithEvents Label429 As System.Windows.Forms.Label
    Friend WithEvents Label461 As System.Windows.Forms.Label
    Friend WithEvents Label430 As System.Windows.Forms.Label
    Friend WithEvents Label458 As System.Windows.Forms.Label
    Friend WithEvents Label459 As System.Windows.Forms.Label
    ''' <summary>
    ''' An ImageList stores images that are read by a zero-based index. Asking for an index at or
    ''' past Images.Count throws ArgumentOutOfRangeException, so with 4 images the valid indexes are
    ''' 0 to 3.
    ''' </summary>
    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList
    Friend WithEvents PictureBox40 As System.Windows.Forms.PictureBox
    Friend WithEvents Button29 As System.Windows.Forms.Button
    Friend WithEvents Button30 As System.Windows.Forms.Button
    ''' <summary>
    ''' The two arrow fields are ordinary PictureBox fields. Showing or hiding them through Visible
    ''' has no effect until a PictureBox has been assigned to each one.
    ''' </summary>
    Friend WithEvents PfeilRotLinks As System.Windows.Forms.PictureBox
    Friend WithEvents PfeilRotRechts As System.Windows.Forms.PictureBox
    Friend WithEvents Button25 As System.Windows.Forms.Button
    ''' <summary>
    ''' Fadenkreuz is declared as a Button, not as a picture, so it raises Click like the other
    ''' buttons.
    ''' </summary>
    Friend WithEvents Fadenkreuz As System.Windows.Forms.Button
    ''' <summary>
    ''' Kopter360 is a second ImageList with its own zero-based index space. An index that is valid
    ''' in ImageList1 refers to a different image here, or to none at all.
    ''' </summary>
    Friend WithEvents Kopter360 As System.Windows.Forms.ImageList
    Friend WithEvents PictureBox5 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox19 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox18 As System.Windows.Forms.PictureBox

    ''' <summary>
    ''' Dim at class level declares a private field, so only code in this class can use it. It
    ''' starts as Nothing, and code that draws or rotates it must first assign an Image.
    ''' </summary>
    Dim picture As Image
    ''' <summary>
    ''' A private Integer field that starts at 0. Nothing in these declarations limits its range, so
    ''' any wrapping of the angle has to be done by the code that changes it.
    ''' </summary>
    Dim angle As Integer
End Class
