' A Windows Forms window whose designer-generated half declares input text boxes, radio buttons,
' check boxes, buttons and labels, plus a large set of untyped per-form fields. The constructor
' builds the controls through InitializeComponent, and Dispose tears down the shared components
' container and then the base form. The untyped fields are private to the form and start as
' Nothing. Any code that reads them must run after it or another form method has assigned them.
' Nothing in this half of the class assigns them.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets form methods attach to these controls' events with Handles clauses, and
    ''' Friend exposes them to the rest of the assembly. Each field is Nothing until
    ''' InitializeComponent creates the control, so touching one before the constructor finishes
    ''' raises a NullReferenceException.
    ''' </summary>
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    ''' <summary>
    ''' Text boxes hold their contents as strings, so any value read from them must be converted to
    ''' a number before it is used in arithmetic.
    ''' </summary>
    Friend WithEvents TxtPOP As System.Windows.Forms.TextBox
    Friend WithEvents txtPEDWF As System.Windows.Forms.TextBox
    Friend WithEvents txtPWWF As System.Windows.Forms.TextBox
    Friend WithEvents txtRSS As System.Windows.Forms.TextBox
    Friend WithEvents txtRCOD As System.Windows.Forms.TextBox
    Friend WithEvents txtRBOD As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents txtPEBOD As System.Windows.Forms.TextBox
    Friend WithEvents txtPECOD As System.Windows.Forms.TextBox
    Friend WithEvents txtPESS As System.Windows.Forms.TextBox
    Friend WithEvents txtPETKN As System.Windows.Forms.TextBox
    Friend WithEvents txtPETP As System.Windows.Forms.TextBox
    Friend WithEvents txtRTKN As System.Windows.Forms.TextBox
    Friend WithEvents txtRTP As System.Windows.Forms.TextBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents txtPST As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents txtMLSS As System.Windows.Forms.TextBox
    Friend WithEvents txtDSVI As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' Three radio buttons sit next to GroupBox1. Radio buttons that share a parent container are
    ''' mutually exclusive, so at most one of them can be checked at a time.
    ''' </summary>
    Friend WithEvents rbNonNit As System.Windows.Forms.RadioButton
    Friend WithEvents rbNit As System.Windows.Forms.RadioButton
    Friend WithEvents rbNRem As System.Windows.Forms.RadioButton
    Friend WithEvents Label22 As System.Windows.Forms.Label
    ''' <summary>
    ''' Check boxes, unlike the radio buttons, are independent, so any combination of them can be
    ''' checked at once.
    ''' </summary>
    Friend WithEvents cbFe As System.Windows.Forms.CheckBox
    Friend WithEvents cbAl As System.Windows.Forms.CheckBox
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents txtStreams As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Handlers for these buttons' Click events can be bound by Handles clauses because the fields
    ''' are declared WithEvents.
    ''' </summary>
    Friend WithEvents btnDesign As System.Windows.Forms.Button
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents txtDifSub As System.Windows.Forms.TextBox
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents txtHeading As System.Windows.Forms.TextBox
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents TxtFilePath As System.Windows.Forms.TextBox
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents txtEP As System.Windows.Forms.TextBox
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents cbAnaerSel As System.Windows.Forms.CheckBox
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Txtafactor As System.Windows.Forms.TextBox
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents TxtSWH As System.Windows.Forms.TextBox
    Friend WithEvents btnReadMe As System.Windows.Forms.Button
    Friend WithEvents txtMinTemp As System.Windows.Forms.TextBox
    Friend WithEvents txtMaxTemp As System.Windows.Forms.TextBox
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents btnOK As System.Windows.Forms.Button

    ''' <summary>
    ''' Dim without As inside a class makes a Private field of type Object, and each starts as
    ''' Nothing. Operators and conversions on these values are resolved late, at run time, so a
    ''' wrong type shows up as a runtime exception rather than a compile error. These fields keep
    ''' their values for the life of the form instance, so separate methods can share results
    ''' through them.
    ''' </summary>
    Dim DSV
    Dim QA
    Dim QSV
    Dim AST
    Dim D
    Dim PSTT
    Dim RSTT
    Dim Q
    Dim XSTR
    Dim SWH
    Dim SSH
    Dim ATPEVol
    Dim ATStrmVol
    Dim ATTotVol
    Dim AnoxVolR
    Dim AnaerVol
    Dim PSize
    Dim PEDN
    Dim PENIT
    Dim ENO3
    Dim ENH3
    Dim ETN
    Dim ETP
    Dim ETSS
    Dim PEALK
    Dim AlkDem
    Dim AlkReq
    Dim AlkP
    Dim POP
    Dim STREAMS
    Dim PEDWF
    Dim PWWFF
    Dim PST
    Dim PEBOD
    Dim PECOD
    Dim PESS
    Dim PETKN
    Dim PETP
    Dim ITN
    Dim IBOD
    Dim RBOD
    Dim RCOD
    Dim RSS
    Dim RTKN
    Dim RTP
    Dim DWRR
    Dim WWRR
    Dim PSTBOD
    Dim PSTCOD
    Dim PSTSS
    Dim PSTTKN
    Dim PSTTP
    Dim BioPU
    Dim ChemP
    Dim MP
    Dim MPrecip
    Dim PEFeDose
    Dim PEAlDose
    Dim EP
    Dim OUC
    Dim OUN
    Dim PFC
    Dim PFN
    Dim OUPeakC
    Dim OUPeakN
    Dim OUPeak
    Dim OUAve
    Dim FTRPeak
    Dim FTRAve
    Dim BlwrCap
    Dim DifSub
    Dim afactor
    Dim NDN
    Dim NBODR
    Dim RC
    Dim IRC
    Dim ENorg
    Dim PRIMS
    Dim SECS
    Dim SF
    Dim MinTemp
    Dim MaxTemp
    Dim FTemp
    Dim SAge
    Dim ASage
    Dim ASYield
    Dim MLSS
    Dim MLSSI
    Dim DSVI
    Dim TEMP
    Dim OTEMP

    ''' <summary>
    ''' The controls exist only after InitializeComponent has run, so any setup added to this
    ''' constructor has to come after that call.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Try/Finally guarantees that the base form's cleanup runs even if disposing the container
        ' throws.
        Try
            ' When disposing is False the call comes from finalization, so other managed objects
            ' are left alone. The Nothing check covers a form whose container was never created.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' The base Form disposes its child controls and its window handle, which is why this
            ' call must always run.
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
