Imports System.Windows.Forms
Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Document.Section
Imports GrapeCity.ActiveReports.SectionReportModel
Imports System.Drawing.Printing

Partial Public Class rptYKU0810_有給管理簿_個人
    Inherits GrapeCity.ActiveReports.SectionReport

    ''' <summary>
    ''' Detail is the section ActiveReports renders once for each record of the data source. It is
    ''' declared WithEvents so handlers for its events, such as Format, can be attached with a
    ''' Handles clause.
    ''' </summary>
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents Detail As GrapeCity.ActiveReports.SectionReportModel.Detail
    ''' <summary>
    ''' These seven TextBox fields are Private and have no WithEvents, so no Handles clause can bind
    ''' to their events and no code outside this class can reach them. A handler for one of them
    ''' needs the declaration changed to WithEvents first.
    ''' </summary>
    Private txt_月名 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    ''' <summary>
    ''' A section that prints many times reuses the same control objects, so text that code writes
    ''' into txt_出勤時間 for one printing stays there for the next until something overwrites it. For
    ''' example, if code writes a value for record 1 and skips record 2, record 1's value prints
    ''' twice.
    ''' </summary>
    Private txt_出勤時間 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    ''' <summary>
    ''' Assigning a different TextBox object to txt_口座番号 changes only what this field points at. The
    ''' section keeps drawing the control held in its own Controls collection, so the new object
    ''' prints nothing until it is added to that collection.
    ''' </summary>
    Private txt_口座番号 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    ''' <summary>
    ''' Visual Basic compares identifiers without regard to case. A new member spelled TXT_口座種別名
    ''' would therefore clash with this field instead of sitting beside it.
    ''' </summary>
    Private txt_口座種別名 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    ''' <summary>
    ''' All Partial parts of rptYKU0810_有給管理簿_個人 form one class. Declaring txt_支店名 again in any
    ''' other part, even with other modifiers, stops the build with a duplicate member.
    ''' </summary>
    Private txt_支店名 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    ''' <summary>
    ''' Private limits access by class, not by object. Code in this class can read txt_銀行名 on
    ''' another instance of the same report as well as on its own.
    ''' </summary>
    Private txt_銀行名 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    ''' <summary>
    ''' txt_1日 is a legal identifier because it begins with a letter. A name that begins with the
    ''' digit, such as 1日, would not compile, so any similar control added later needs a prefix too.
    ''' </summary>
    Private txt_1日 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    ''' <summary>
    ''' DebuggerBrowsable with Never only hides the field from the debugger's variable windows. It
    ''' changes nothing at run time, and the control can still be inspected by name in a watch
    ''' expression.
    ''' </summary>
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents TextBox7 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    ''' <summary>
    ''' Friend makes the control reachable from any code in the same assembly, not only from this
    ''' class. Renaming the field therefore means updating every reference across the project, along
    ''' with any Handles clause that names it.
    ''' </summary>
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents TextBox8 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    ''' <summary>
    ''' Assigning another object to a WithEvents field detaches its handlers from the old control
    ''' and attaches them to the new one. Setting the field to Nothing leaves those handlers
    ''' attached to nothing.
    ''' </summary>
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents TextBox9 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    ''' <summary>
    ''' DebuggerBrowsable binds only to the single declaration directly below it. A control field
    ''' added without its own copy of the attribute shows in the debugger while its neighbours stay
    ''' hidden. The attribute can sit alone on the line above because Visual Basic carries an
    ''' attribute onto the next line without a continuation character.
    ''' </summary>
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents TextBox10 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    ''' <summary>
    ''' One handler can serve several of these Friend WithEvents controls by naming each of them in
    ''' a comma-separated Handles list. It then receives the raising control as its sender argument,
    ''' which is how it can tell TextBox10 from TextBox11.
    ''' </summary>
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents TextBox11 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    ''' <summary>
    ''' The order of fields in this class has no effect on printing. A control's position comes from
    ''' its Location and Size, and its drawing order comes from its place in its section's Controls
    ''' collection.
    ''' </summary>
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents TextBox12 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    ''' <summary>
    ''' Because these fields are Friend, another class in the assembly can keep a reference to
    ''' TextBox13 and change it after the report has run. Pages are generated during the run, so
    ''' such a change appears only if the report runs again.
    ''' </summary>
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents TextBox13 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents TextBox14 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    ''' <summary>
    ''' The type is written with its full namespace even though
    ''' GrapeCity.ActiveReports.SectionReportModel is imported at the top. Both forms name the same
    ''' type, so shortening or lengthening a declaration changes nothing at run time.
    ''' </summary>
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents TextBox15 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    ''' <summary>
    ''' Friend is narrower than the Public class that holds it. A project that references this
    ''' assembly cannot see TextBox16 at all, even through an instance of this report, so outside
    ''' code reaches these controls only through members this class makes public.
    ''' </summary>
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents TextBox16 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents TextBox17 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents TextBox18 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents TextBox19 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents TextBox20 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents TextBox21 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents TextBox22 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents TextBox23 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents TextBox24 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents TextBox25 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents TextBox26 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents TextBox28 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents TextBox29 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents TextBox30 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents TextBox31 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    ''' <summary>
    ''' Line2 draws from point (X1, Y1) to (X2, Y2), measured in inches from the top-left corner of
    ''' its section. With X1 = 0.5, Y1 = 0, X2 = 0.5 and Y2 = 0.25 it is a vertical rule a quarter
    ''' inch tall. A line whose two endpoints are equal has zero length and shows nothing.
    ''' </summary>
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents Line2 As GrapeCity.ActiveReports.SectionReportModel.Line
    ''' <summary>
    ''' The number suffix says nothing about order. TextBox92 and TextBox93 are declared before
    ''' TextBox87, so neither the names nor the field order tell which of these controls prints
    ''' first or where it prints.
    ''' </summary>
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents TextBox92 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents TextBox93 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents TextBox87 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents TextBox91 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents TextBox89 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents TextBox88 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents TextBox90 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents TextBox86 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents TextBox80 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents TextBox84 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents TextBox79 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents TextBox85 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents TextBox83 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents TextBox78 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents TextBox82 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents TextBox77 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents TextBox81 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents TextBox76 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents TextBox64 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents TextBox69 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents TextBox74 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents TextBox65 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents TextBox70 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents TextBox75 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents TextBox68 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents TextBox73 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents TextBox67 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents TextBox66 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents TextBox72 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents TextBox71 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents TextBox63 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    ''' <summary>
    ''' The txt_ prefix says nothing about access. txt_付与基準日 is Friend WithEvents and reachable from
    ''' the whole assembly, while txt_月名 and the six Private fields after it are not. Check the
    ''' declaration before relying on one of these controls from another class.
    ''' </summary>
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents txt_付与基準日 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    ''' <summary>
    ''' Label16 is a Label, not a TextBox. An ActiveReports Label has no DataField, so its Text
    ''' changes only when code sets it. Text that must follow the data source needs a TextBox
    ''' instead.
    ''' </summary>
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents Label16 As GrapeCity.ActiveReports.SectionReportModel.Label
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents Label14 As GrapeCity.ActiveReports.SectionReportModel.Label
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents Label4 As GrapeCity.ActiveReports.SectionReportModel.Label
    ''' <summary>
    ''' This field is named Label, the same as the short name of its type. Inside this class an
    ''' unqualified Label used in an expression refers to this field, so code that means the type
    ''' should write it out in full, as these declarations do.
    ''' </summary>
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents Label As GrapeCity.ActiveReports.SectionReportModel.Label
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents Label17 As GrapeCity.ActiveReports.SectionReportModel.Label
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents Label11 As GrapeCity.ActiveReports.SectionReportModel.Label
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents Label9 As GrapeCity.ActiveReports.SectionReportModel.Label
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents Label10 As GrapeCity.ActiveReports.SectionReportModel.Label
    ''' <summary>
    ''' When a TextBox has a DataField, the bound value is filled in before the section's Format
    ''' event runs. A value that code assigns in that event therefore replaces the bound one for
    ''' that printing.
    ''' </summary>
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents txt_年度 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    ''' <summary>
    ''' As with the field named Label, this field named Line shares the short name of its type. An
    ''' unqualified Line in an expression inside this class means this field, so refer to the
    ''' control type by its full name.
    ''' </summary>
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents Line As GrapeCity.ActiveReports.SectionReportModel.Line
    ''' <summary>
    ''' txt_印刷日, like every control field here, holds Nothing until the report's controls are
    ''' created and assigned. Reading its Text before that throws a NullReferenceException.
    ''' </summary>
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents txt_印刷日 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents Label20 As GrapeCity.ActiveReports.SectionReportModel.Label
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents Label8 As GrapeCity.ActiveReports.SectionReportModel.Label
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents Label28 As GrapeCity.ActiveReports.SectionReportModel.Label
    ''' <summary>
    ''' txt_Page and txt_MaxPage are separate controls. Each page shows its own number next to the
    ''' total, and the two must stay separate fields.
    ''' </summary>
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents txt_Page As GrapeCity.ActiveReports.SectionReportModel.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents txt_MaxPage As GrapeCity.ActiveReports.SectionReportModel.TextBox
    ''' <summary>
    ''' txt_年度開始, Label1, Label2 and txt_年度終了 are separate controls placed independently, and
    ''' ActiveReports does not push one control aside when another grows. For example, widening a
    ''' box that starts at 2.0 inches from 1.0 to 1.5 inches makes it reach 3.5, which overlaps a
    ''' neighbour starting at 3.0.
    ''' </summary>
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents txt_年度開始 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents Label1 As GrapeCity.ActiveReports.SectionReportModel.Label
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents Label2 As GrapeCity.ActiveReports.SectionReportModel.Label
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents txt_年度終了 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents Label3 As GrapeCity.ActiveReports.SectionReportModel.Label
    ''' <summary>
    ''' TextBox1, TextBox2, TextBox4, TextBox5 and TextBox6 are declared here, and TextBox3 is
    ''' declared much further down, between Line102 and TextBox48. A search that scans only nearby
    ''' fields for a given number can miss it.
    ''' </summary>
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents TextBox1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents TextBox2 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents TextBox4 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents TextBox5 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents TextBox6 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents Line5 As GrapeCity.ActiveReports.SectionReportModel.Line
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents Line3 As GrapeCity.ActiveReports.SectionReportModel.Line
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents Line7 As GrapeCity.ActiveReports.SectionReportModel.Line
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents Line6 As GrapeCity.ActiveReports.SectionReportModel.Line
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents Line4 As GrapeCity.ActiveReports.SectionReportModel.Line
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents Label27 As GrapeCity.ActiveReports.SectionReportModel.Label
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents Label29 As GrapeCity.ActiveReports.SectionReportModel.Label
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents Label30 As GrapeCity.ActiveReports.SectionReportModel.Label
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents Label31 As GrapeCity.ActiveReports.SectionReportModel.Label
    ''' <summary>
    ''' lbl_残時間数_後 and txt_残時間数_後 are two separate objects of different types, a Label and a
    ''' TextBox. Setting Visible on one leaves the other shown, so code that hides or moves the pair
    ''' must change both.
    ''' </summary>
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents lbl_残時間数_後 As GrapeCity.ActiveReports.SectionReportModel.Label
    ''' <summary>
    ''' Line30 through Line64 are declared one after another, 64 − 30 + 1 = 35 Line fields in a row.
    ''' None of these fields affects drawing by its position in this list.
    ''' </summary>
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents Line30 As GrapeCity.ActiveReports.SectionReportModel.Line
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents Line32 As GrapeCity.ActiveReports.SectionReportModel.Line
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents Line33 As GrapeCity.ActiveReports.SectionReportModel.Line
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents Line34 As GrapeCity.ActiveReports.SectionReportModel.Line
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents Line35 As GrapeCity.ActiveReports.SectionReportModel.Line
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents Line36 As GrapeCity.ActiveReports.SectionReportModel.Line
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents Line37 As GrapeCity.ActiveReports.SectionReportModel.Line
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents Line38 As GrapeCity.ActiveReports.SectionReportModel.Line
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents Line39 As GrapeCity.ActiveReports.SectionReportModel.Line
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents Line40 As GrapeCity.ActiveReports.SectionReportModel.Line
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents Line41 As GrapeCity.ActiveReports.SectionReportModel.Line
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents Line42 As GrapeCity.ActiveReports.SectionReportModel.Line
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents Line43 As GrapeCity.ActiveReports.SectionReportModel.Line
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents Line44 As GrapeCity.ActiveReports.SectionReportModel.Line
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents Line45 As GrapeCity.ActiveReports.SectionReportModel.Line
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents Line46 As GrapeCity.ActiveReports.SectionReportModel.Line
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents Line47 As GrapeCity.ActiveReports.SectionReportModel.Line
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents Line48 As GrapeCity.ActiveReports.SectionReportModel.Line
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents Line49 As GrapeCity.ActiveReports.SectionReportModel.Line
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents Line50 As GrapeCity.ActiveReports.SectionReportModel.Line
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents Line51 As GrapeCity.ActiveReports.SectionReportModel.Line
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents Line52 As GrapeCity.ActiveReports.SectionReportModel.Line
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents Line53 As GrapeCity.ActiveReports.SectionReportModel.Line
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents Line54 As GrapeCity.ActiveReports.SectionReportModel.Line
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents Line55 As GrapeCity.ActiveReports.SectionReportModel.Line
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents Line56 As GrapeCity.ActiveReports.SectionReportModel.Line
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents Line57 As GrapeCity.ActiveReports.SectionReportModel.Line
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents Line58 As GrapeCity.ActiveReports.SectionReportModel.Line
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents Line59 As GrapeCity.ActiveReports.SectionReportModel.Line
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents Line60 As GrapeCity.ActiveReports.SectionReportModel.Line
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents Line61 As GrapeCity.ActiveReports.SectionReportModel.Line
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents Line62 As GrapeCity.ActiveReports.SectionReportModel.Line
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents Line63 As GrapeCity.ActiveReports.SectionReportModel.Line
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents Line64 As GrapeCity.ActiveReports.SectionReportModel.Line
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents Line98 As GrapeCity.ActiveReports.SectionReportModel.Line
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents Label6 As GrapeCity.ActiveReports.SectionReportModel.Label
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents Label7 As GrapeCity.ActiveReports.SectionReportModel.Label
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents Label62 As GrapeCity.ActiveReports.SectionReportModel.Label
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents Label66 As GrapeCity.ActiveReports.SectionReportModel.Label
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents Line8 As GrapeCity.ActiveReports.SectionReportModel.Line
    ''' <summary>
    ''' TextBox32 through TextBox45 form an unbroken run of 45 − 32 + 1 = 14 TextBox fields. The run
    ''' is closed by Line22 and does not continue numerically at TextBox46, which is declared much
    ''' later.
    ''' </summary>
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents TextBox32 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents TextBox33 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents TextBox34 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents TextBox35 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents TextBox36 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents TextBox37 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents TextBox38 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents TextBox39 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents TextBox40 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents TextBox41 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents TextBox42 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents TextBox43 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents TextBox44 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents TextBox45 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents Line22 As GrapeCity.ActiveReports.SectionReportModel.Line
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents txt_残時間数_後 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents TextBox47 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents Line24 As GrapeCity.ActiveReports.SectionReportModel.Line
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents Line23 As GrapeCity.ActiveReports.SectionReportModel.Line
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents Line26 As GrapeCity.ActiveReports.SectionReportModel.Line
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents Line27 As GrapeCity.ActiveReports.SectionReportModel.Line
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents TextBox49 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents TextBox50 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents TextBox51 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents Line99 As GrapeCity.ActiveReports.SectionReportModel.Line
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents Line100 As GrapeCity.ActiveReports.SectionReportModel.Line
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents Line101 As GrapeCity.ActiveReports.SectionReportModel.Line
    ''' <summary>
    ''' The 前 and 後 fields differ only in their last character. A typo that swaps txt_残時間数_前 with
    ''' txt_残時間数_後 still builds because both names exist, so check which of the two is meant.
    ''' </summary>
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents lbl_残時間数_前 As GrapeCity.ActiveReports.SectionReportModel.Label
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents Line29 As GrapeCity.ActiveReports.SectionReportModel.Line
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents txt_残時間数_前 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents Line1 As GrapeCity.ActiveReports.SectionReportModel.Line
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents Line102 As GrapeCity.ActiveReports.SectionReportModel.Line
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents TextBox3 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents TextBox48 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    ''' <summary>
    ''' TextBox53 through TextBox59 are declared consecutively, 59 − 53 + 1 = 7 fields. TextBox52
    ''' sits much later, next to TextBox46 and TextBox94.
    ''' </summary>
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents TextBox53 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents TextBox54 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents TextBox55 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents TextBox56 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents TextBox57 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents TextBox58 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents TextBox59 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    ''' <summary>
    ''' Line9 to Line17 are declared out of numeric order: 9, 12, 15, 16, 13, 14, 11, 10, 17. That
    ''' is nine Line fields, and their order here sets neither their position nor their drawing
    ''' order.
    ''' </summary>
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents Line9 As GrapeCity.ActiveReports.SectionReportModel.Line
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents Line12 As GrapeCity.ActiveReports.SectionReportModel.Line
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents Line15 As GrapeCity.ActiveReports.SectionReportModel.Line
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents Line16 As GrapeCity.ActiveReports.SectionReportModel.Line
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents Line13 As GrapeCity.ActiveReports.SectionReportModel.Line
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents Line14 As GrapeCity.ActiveReports.SectionReportModel.Line
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents Line11 As GrapeCity.ActiveReports.SectionReportModel.Line
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents Line10 As GrapeCity.ActiveReports.SectionReportModel.Line
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents Line17 As GrapeCity.ActiveReports.SectionReportModel.Line
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents TextBox60 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents TextBox61 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents TextBox62 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents Line18 As GrapeCity.ActiveReports.SectionReportModel.Line
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents Line19 As GrapeCity.ActiveReports.SectionReportModel.Line
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents Line20 As GrapeCity.ActiveReports.SectionReportModel.Line
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents Line21 As GrapeCity.ActiveReports.SectionReportModel.Line
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents Line28 As GrapeCity.ActiveReports.SectionReportModel.Line
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents Line31 As GrapeCity.ActiveReports.SectionReportModel.Line
    ''' <summary>
    ''' TextBox27 is declared here, far from TextBox26 and TextBox28. Lookups by number have to
    ''' search the whole list of fields.
    ''' </summary>
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents TextBox27 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents TextBox46 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents TextBox52 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    ''' <summary>
    ''' TextBox94 through TextBox155 are declared consecutively, 155 − 94 + 1 = 62 fields, before
    ''' Line25 interrupts the TextBox run.
    ''' </summary>
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents TextBox94 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents TextBox95 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents TextBox96 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents TextBox97 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents TextBox98 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents TextBox99 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents TextBox100 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents TextBox101 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents TextBox102 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents TextBox103 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents TextBox104 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents TextBox105 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents TextBox106 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents TextBox107 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents TextBox108 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents TextBox109 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents TextBox110 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents TextBox111 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents TextBox112 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents TextBox113 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents TextBox114 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents TextBox115 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents TextBox116 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents TextBox117 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents TextBox118 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents TextBox119 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents TextBox120 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents TextBox121 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents TextBox122 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents TextBox123 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents TextBox124 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents TextBox125 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents TextBox126 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents TextBox127 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents TextBox128 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents TextBox129 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents TextBox130 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents TextBox131 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents TextBox132 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents TextBox133 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents TextBox134 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents TextBox135 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents TextBox136 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents TextBox137 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents TextBox138 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents TextBox139 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents TextBox140 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents TextBox141 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents TextBox142 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents TextBox143 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents TextBox144 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents TextBox145 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents TextBox146 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents TextBox147 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents TextBox148 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents TextBox149 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents TextBox150 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents TextBox151 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents TextBox152 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents TextBox153 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents TextBox154 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents TextBox155 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents Line25 As GrapeCity.ActiveReports.SectionReportModel.Line
    ''' <summary>
    ''' TextBox156 through TextBox219 form an unbroken run of 219 − 156 + 1 = 64 TextBox fields. The
    ''' same count recurs for TextBox220 to TextBox283, TextBox284 to TextBox347 and TextBox348 to
    ''' TextBox411, each run followed by a single Line field.
    ''' </summary>
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents TextBox156 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents TextBox157 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents TextBox158 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents TextBox159 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents TextBox160 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents TextBox161 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents TextBox162 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents TextBox163 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents TextBox164 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents TextBox165 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents TextBox166 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents TextBox167 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents TextBox168 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents TextBox169 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents TextBox170 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents TextBox171 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents TextBox172 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents TextBox173 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents TextBox174 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents TextBox175 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents TextBox176 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents TextBox177 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents TextBox178 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents TextBox179 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents TextBox180 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents TextBox181 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents TextBox182 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents TextBox183 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents TextBox184 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents TextBox185 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents TextBox186 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents TextBox187 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents TextBox188 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents TextBox189 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents TextBox190 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents TextBox191 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents TextBox192 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents TextBox193 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents TextBox194 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents TextBox195 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents TextBox196 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents TextBox197 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents TextBox198 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents TextBox199 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents TextBox200 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents TextBox201 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents TextBox202 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents TextBox203 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents TextBox204 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents TextBox205 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents TextBox206 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents TextBox207 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents TextBox208 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents TextBox209 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents TextBox210 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents TextBox211 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents TextBox212 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents TextBox213 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents TextBox214 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents TextBox215 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents TextBox216 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents TextBox217 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents TextBox218 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents TextBox219 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    ''' <summary>
    ''' Line65 is the single Line declared between the TextBox219 run and the TextBox220 run.
    ''' Line66, Line67 and Line68 hold the same place after the next three runs.
    ''' </summary>
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents Line65 As GrapeCity.ActiveReports.SectionReportModel.Line
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents TextBox220 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents TextBox221 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents TextBox222 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents TextBox223 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents TextBox224 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents TextBox225 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents TextBox226 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents TextBox227 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents TextBox228 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents TextBox229 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents TextBox230 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents TextBox231 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents TextBox232 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents TextBox233 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents TextBox234 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents TextBox235 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents TextBox236 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents TextBox237 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents TextBox238 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents TextBox239 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents TextBox240 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents TextBox241 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents TextBox242 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents TextBox243 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents TextBox244 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents TextBox245 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents TextBox246 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents TextBox247 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents TextBox248 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents TextBox249 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents TextBox250 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents TextBox251 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents TextBox252 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents TextBox253 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents TextBox254 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents TextBox255 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents TextBox256 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents TextBox257 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents TextBox258 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents TextBox259 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents TextBox260 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents TextBox261 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents TextBox262 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents TextBox263 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents TextBox264 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents TextBox265 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents TextBox266 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents TextBox267 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents TextBox268 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents TextBox269 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents TextBox270 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents TextBox271 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents TextBox272 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents TextBox273 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents TextBox274 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents TextBox275 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents TextBox276 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents TextBox277 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents TextBox278 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents TextBox279 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents TextBox280 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents TextBox281 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents TextBox282 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents TextBox283 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents Line66 As GrapeCity.ActiveReports.SectionReportModel.Line
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents TextBox284 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents TextBox285 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents TextBox286 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents TextBox287 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents TextBox288 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents TextBox289 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents TextBox290 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents TextBox291 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents TextBox292 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents TextBox293 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents TextBox294 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents TextBox295 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents TextBox296 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents TextBox297 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents TextBox298 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents TextBox299 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents TextBox300 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents TextBox301 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents TextBox302 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents TextBox303 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents TextBox304 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents TextBox305 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents TextBox306 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents TextBox307 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents TextBox308 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents TextBox309 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents TextBox310 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents TextBox311 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents TextBox312 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents TextBox313 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents TextBox314 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents TextBox315 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents TextBox316 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents TextBox317 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents TextBox318 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents TextBox319 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents TextBox320 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents TextBox321 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents TextBox322 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents TextBox323 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents TextBox324 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents TextBox325 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents TextBox326 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents TextBox327 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents TextBox328 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents TextBox329 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents TextBox330 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents TextBox331 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents TextBox332 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents TextBox333 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents TextBox334 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents TextBox335 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents TextBox336 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents TextBox337 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents TextBox338 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents TextBox339 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents TextBox340 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents TextBox341 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents TextBox342 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents TextBox343 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents TextBox344 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents TextBox345 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents TextBox346 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents TextBox347 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents Line67 As GrapeCity.ActiveReports.SectionReportModel.Line
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents TextBox348 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents TextBox349 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents TextBox350 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents TextBox351 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents TextBox352 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents TextBox353 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents TextBox354 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents TextBox355 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents TextBox356 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents TextBox357 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents TextBox358 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents TextBox359 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents TextBox360 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents TextBox361 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents TextBox362 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents TextBox363 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents TextBox364 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents TextBox365 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents TextBox366 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents TextBox367 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents TextBox368 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents TextBox369 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents TextBox370 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents TextBox371 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents TextBox372 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents TextBox373 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents TextBox374 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents TextBox375 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents TextBox376 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents TextBox377 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents TextBox378 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents TextBox379 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents TextBox380 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents TextBox381 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents TextBox382 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents TextBox383 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents TextBox384 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents TextBox385 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents TextBox386 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents TextBox387 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents TextBox388 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents TextBox389 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents TextBox390 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents TextBox391 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents TextBox392 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents TextBox393 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents TextBox394 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents TextBox395 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents TextBox396 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents TextBox397 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents TextBox398 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents TextBox399 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents TextBox400 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents TextBox401 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents TextBox402 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents TextBox403 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents TextBox404 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents TextBox405 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents TextBox406 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents TextBox407 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents TextBox408 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents TextBox409 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents TextBox410 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents TextBox411 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents Line68 As GrapeCity.ActiveReports.SectionReportModel.Line
    ''' <summary>
    ''' TextBox412 through TextBox443 are declared consecutively, 443 − 412 + 1 = 32 fields, half of
    ''' each preceding 64-field run.
    ''' </summary>
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents TextBox412 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents TextBox413 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents TextBox414 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents TextBox415 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents TextBox416 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents TextBox417 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents TextBox418 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents TextBox419 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents TextBox420 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents TextBox421 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents TextBox422 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents TextBox423 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents TextBox424 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents TextBox425 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents TextBox426 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents TextBox427 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents TextBox428 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents TextBox429 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents TextBox430 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents TextBox431 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents TextBox432 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents TextBox433 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents TextBox434 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents TextBox435 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents TextBox436 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents TextBox437 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents TextBox438 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents TextBox439 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents TextBox440 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents TextBox441 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents TextBox442 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents TextBox443 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    ''' <summary>
    ''' Line69 through Line74 are six consecutive Line fields, 74 − 69 + 1 = 6. They are the last
    ''' controls declared before PageBreak1.
    ''' </summary>
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents Line69 As GrapeCity.ActiveReports.SectionReportModel.Line
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents Line70 As GrapeCity.ActiveReports.SectionReportModel.Line
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents Line71 As GrapeCity.ActiveReports.SectionReportModel.Line
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents Line72 As GrapeCity.ActiveReports.SectionReportModel.Line
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents Line73 As GrapeCity.ActiveReports.SectionReportModel.Line
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents Line74 As GrapeCity.ActiveReports.SectionReportModel.Line
    ''' <summary>
    ''' A PageBreak control ends the page at its position within its section, so anything below it
    ''' in that section starts on a new page.
    ''' </summary>
    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
    Friend WithEvents PageBreak1 As GrapeCity.ActiveReports.SectionReportModel.PageBreak

    ''' <summary>
    ''' Dim at class level declares a Private field, so m_Local is visible only inside this class,
    ''' like the Private fields around it.
    ''' </summary>
    Dim m_Local As STRUCT_LOCAL
    ''' <summary>
    ''' A Boolean field starts as False until something assigns it.
    ''' </summary>
    Private m_NoPrintData As Boolean
    ''' <summary>
    ''' Class-typed fields start as Nothing. Any member access on m_clsICF, m_clsCMP or m_cls有給
    ''' before it is assigned throws a NullReferenceException.
    ''' </summary>
    Private m_clsICF As cls_PelnotraCommonFunction
    ''' <summary>
    ''' m_clsCMP is an instance field, not Shared, so each report object carries its own reference.
    ''' Two reports of this class running at the same time do not see each other's value, and only a
    ''' cls_YKU会社 or a type derived from it can be stored here.
    ''' </summary>
    Private m_clsCMP As cls_YKU会社
    ''' <summary>
    ''' Because m_cls有給 is Private, only code inside this class, in any of its Partial parts, can
    ''' assign it. An object created elsewhere has to be handed in through a member of this class
    ''' before the report uses it.
    ''' </summary>
    Private m_cls有給 As cls_有給管理

End Class
