' Defines the program's main window as a Windows Forms form. Its fields declare the text boxes,
' combo boxes, picture boxes, group and gradient panels, buttons, and file and print dialogs that
' make up the interface, plus two Win32 imports and the message constants that go with them. Main
' creates one instance and passes it to Application.Run. The constructor enables visual styles
' before InitializeComponent builds the controls, and that order must hold. Dispose releases the
' components container, and declaring the controls WithEvents lets Handles clauses anywhere in the
' partial class attach to their events.
Imports LybraVb.Common.Common

Partial Public Class BikeDesigner
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Imports the ANSI SendMessage from user32, which sends a message synchronously to the window
    ''' with the given handle and returns the window procedure's result. Sending WM_NCLBUTTONDOWN
    ''' with HTCAPTION makes Windows treat a mouse press as a press on the title bar and begin
    ''' moving the window.
    ''' </summary>
    Private Declare Function SendMessage Lib "user32.dll" Alias "SendMessageA" (ByVal hwnd As IntPtr, ByVal wMsg As Int32, ByVal wParam As Int32, ByVal lParam As Int32) As Int32
    ''' <summary>
    ''' Drops the mouse capture that a pressed control holds. It must come before the simulated
    ''' title-bar press, or the control keeps the mouse input and no window move starts.
    ''' </summary>
    Private Declare Function ReleaseCapture Lib "user32.dll" Alias "ReleaseCapture" () As Int32

    ''' <summary>
    ''' Hit-test code for the caption area, passed as wParam of WM_NCLBUTTONDOWN so the press counts
    ''' as one on the title bar.
    ''' </summary>
    Private Const HTCAPTION As Int32 = 2
    ''' <summary>
    ''' Message number of a left-button press in a window's non-client area, the same message
    ''' Windows generates when the real title bar is pressed.
    ''' </summary>
    Private Const WM_NCLBUTTONDOWN As Int32 = &HA1

#Region " Windows Form Designer generated code "

    'Das Windows Form Designer wird für diese Form benötigt.
    Private components As System.ComponentModel.IContainer
    ''' <summary>
    ''' Control fields are declared out of numeric sequence, so their order here carries no meaning.
    ''' Code should refer to a box by its name, not its position in this list.
    ''' </summary>
    Friend WithEvents txbVmax6 As System.Windows.Forms.TextBox
    Friend WithEvents txbVmax3 As System.Windows.Forms.TextBox
    Friend WithEvents txbVmax4 As System.Windows.Forms.TextBox
    Friend WithEvents txbVmax1 As System.Windows.Forms.TextBox
    Friend WithEvents txbVmax2 As System.Windows.Forms.TextBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' Both helper objects are created together with the form, one per form instance, before the
    ''' constructor body runs. The field names match their type names, so inside this class an
    ''' unqualified clsCalc or clsDatareader resolves to the instance field.
    ''' </summary>
    Dim clsCalc As New clsCalc
    Dim clsDatareader As New clsDataReader
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents txbNenndrehzahl As System.Windows.Forms.TextBox
    Friend WithEvents btnMinimize As Lybra.Forms.Controls.HoverGradientButton
    Friend WithEvents txbRaddurchmesser As System.Windows.Forms.TextBox
    Friend WithEvents txbRadumfang As System.Windows.Forms.TextBox
    Friend WithEvents txbReifenbreite As System.Windows.Forms.TextBox
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents txbMaxdrehzahl As System.Windows.Forms.TextBox
    Friend WithEvents txbGang6 As System.Windows.Forms.TextBox
    Friend WithEvents txbGang5 As System.Windows.Forms.TextBox
    Friend WithEvents txbReifenquerschnitt As System.Windows.Forms.TextBox
    Friend WithEvents txbGang2 As System.Windows.Forms.TextBox
    Friend WithEvents txbGang1 As System.Windows.Forms.TextBox
    Friend WithEvents txbGang4 As System.Windows.Forms.TextBox
    Friend WithEvents txbGang3 As System.Windows.Forms.TextBox
    Friend WithEvents cboRitzel As System.Windows.Forms.ComboBox
    Friend WithEvents cboSchlupf As System.Windows.Forms.ComboBox
    Friend WithEvents pbDiagramm As System.Windows.Forms.PictureBox
    Friend WithEvents cboKettenrad As System.Windows.Forms.ComboBox
    Friend WithEvents txbSekundaer As System.Windows.Forms.TextBox
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents gpltransmission As Lybra.Forms.Controls.GradientPanelXP
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents gbxRad As System.Windows.Forms.GroupBox
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents txbPrimaer As System.Windows.Forms.TextBox
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents btnMotor As Lybra.Forms.Controls.HoverGradientButton
    Friend WithEvents btnGverteilung As Lybra.Forms.Controls.HoverGradientButton
    Friend WithEvents btnLenkgeometrie As Lybra.Forms.Controls.HoverGradientButton
    Friend WithEvents HoverButtonBand1 As Lybra.Forms.Controls.HoverButtonBand
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents Label48 As System.Windows.Forms.Label
    Friend WithEvents txbVmax5 As System.Windows.Forms.TextBox
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents Label50 As System.Windows.Forms.Label
    Friend WithEvents Label51 As System.Windows.Forms.Label
    Friend WithEvents Label52 As System.Windows.Forms.Label
    Friend WithEvents Label53 As System.Windows.Forms.Label
    Friend WithEvents Label54 As System.Windows.Forms.Label
    Friend WithEvents Label55 As System.Windows.Forms.Label
    Friend WithEvents ckbRadumfang As Lybra.Forms.Controls.HoverGradientButton
    Friend WithEvents btnSpeichern As Lybra.Forms.Controls.HoverGradientButton
    Friend WithEvents txbKommentar As System.Windows.Forms.TextBox
    Friend WithEvents pnlGangdiagramm As System.Windows.Forms.Panel
    Friend WithEvents Label56 As System.Windows.Forms.Label
    Friend WithEvents Label57 As System.Windows.Forms.Label
    Friend WithEvents txbGesueb4 As System.Windows.Forms.TextBox
    Friend WithEvents Label58 As System.Windows.Forms.Label
    Friend WithEvents txbGesueb1 As System.Windows.Forms.TextBox
    Friend WithEvents txbGesueb2 As System.Windows.Forms.TextBox
    Friend WithEvents txbGesueb5 As System.Windows.Forms.TextBox
    Friend WithEvents btnHelp As Lybra.Forms.Controls.HoverGradientButton
    Friend WithEvents Label59 As System.Windows.Forms.Label
    ''' <summary>
    ''' Public and without an initializer, so it stays Nothing until some code assigns it. Any code
    ''' that reads it must allow for that case.
    ''' </summary>
    Public Filename As String
    Friend WithEvents OpenFileDialog As System.Windows.Forms.OpenFileDialog
    Friend WithEvents btnOeffnen As Lybra.Forms.Controls.HoverGradientButton
    Friend WithEvents txbDatei As System.Windows.Forms.TextBox
    Friend WithEvents SaveFileDialog As System.Windows.Forms.SaveFileDialog
    Friend WithEvents pbNachlauf As System.Windows.Forms.PictureBox
    Friend WithEvents PrintPreviewDialog As System.Windows.Forms.PrintPreviewDialog
    Friend WithEvents HoverGradientButton1 As Lybra.Forms.Controls.HoverGradientButton
    Friend WithEvents PrintDocument As System.Drawing.Printing.PrintDocument
    Friend WithEvents gplLenkgeometrie As Lybra.Forms.Controls.GradientPanelXP
    Friend WithEvents Label60 As System.Windows.Forms.Label
    Friend WithEvents HoverGradientButton4 As Lybra.Forms.Controls.HoverGradientButton
    Friend WithEvents Label61 As System.Windows.Forms.Label
    Friend WithEvents Label62 As System.Windows.Forms.Label
    Friend WithEvents Label63 As System.Windows.Forms.Label
    Friend WithEvents Label64 As System.Windows.Forms.Label
    Friend WithEvents PrintDialog As System.Windows.Forms.PrintDialog
    Friend WithEvents btnDrucken As Lybra.Forms.Controls.HoverGradientButton
    Friend WithEvents txbSchwingenlaenge As System.Windows.Forms.TextBox
    Friend WithEvents txbSchwingenlagerhoehe As System.Windows.Forms.TextBox
    Friend WithEvents txbRaddurchmH As System.Windows.Forms.TextBox
    Friend WithEvents txbRadumfangH As System.Windows.Forms.TextBox
    Friend WithEvents txbReifenbreiteH As System.Windows.Forms.TextBox
    Friend WithEvents txbQuerschnittH As System.Windows.Forms.TextBox
    Friend WithEvents txbRaddurchmV As System.Windows.Forms.TextBox
    Friend WithEvents txbRadumfangV As System.Windows.Forms.TextBox
    Friend WithEvents txbReifenbreiteV As System.Windows.Forms.TextBox
    Friend WithEvents txbQuerschnittV As System.Windows.Forms.TextBox
    Friend WithEvents txbLenkkopfwinkel As System.Windows.Forms.TextBox
    Friend WithEvents txbBrueckenversatz As System.Windows.Forms.TextBox
    Friend WithEvents txbGabelueberstand As System.Windows.Forms.TextBox
    Friend WithEvents txbRadstand As System.Windows.Forms.TextBox
    Friend WithEvents txbNachlauf As System.Windows.Forms.TextBox
    Friend WithEvents Label74 As System.Windows.Forms.Label
    Friend WithEvents Label73 As System.Windows.Forms.Label
    Friend WithEvents btnUebersetzung As Lybra.Forms.Controls.HoverGradientButton
    Friend WithEvents gbxRahmengeometrie As System.Windows.Forms.GroupBox
    Friend WithEvents HoverGradientButton5 As Lybra.Forms.Controls.HoverGradientButton
    Friend WithEvents gbxVorderraddimension As System.Windows.Forms.GroupBox
    Friend WithEvents gbxHinterraddimension As System.Windows.Forms.GroupBox
    Friend WithEvents Label72 As System.Windows.Forms.Label
    Friend WithEvents HoverGradientButton8 As Lybra.Forms.Controls.HoverGradientButton
    Friend WithEvents Label71 As System.Windows.Forms.Label
    Friend WithEvents Label70 As System.Windows.Forms.Label
    Friend WithEvents Label67 As System.Windows.Forms.Label
    Friend WithEvents HoverGradientButton7 As Lybra.Forms.Controls.HoverGradientButton
    Friend WithEvents Label69 As System.Windows.Forms.Label
    Friend WithEvents HoverGradientButton6 As Lybra.Forms.Controls.HoverGradientButton
    Friend WithEvents Label68 As System.Windows.Forms.Label
    Friend WithEvents Label66 As System.Windows.Forms.Label
    Friend WithEvents Label65 As System.Windows.Forms.Label
#End Region

    ''' <summary>
    ''' Runs before the message loop starts, because Main evaluates New BikeDesigner before
    ''' Application.Run receives it.
    ''' </summary>
    Public Sub New()
        MyBase.New()

        ' Visual styles apply only to control handles created afterwards, so this must precede
        ' InitializeComponent. Moved after it, the controls would draw in the classic style.
        Application.EnableVisualStyles()
        ' Processes any window messages already queued before the controls are built.
        Application.DoEvents()
        'Dieser Aufruf ist für den Windows Form-Designer erforderlich.
        InitializeComponent()

        'Fügen Sie Initialisierungen nach dem InitializeComponent()-Aufruf hinzu.

    End Sub

    'Form überschreibt den Löschvorgang der Basisklasse auf und bereinigt die Komponentenliste.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        ' disposing is True only on an explicit Dispose call. When called from a finalizer, other
        ' managed objects may already be finalized, so the container is touched only in the True
        ' case.
        If disposing Then
            ' components stays Nothing when no container-hosted component was created, and this
            ' check avoids a NullReferenceException then.
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        ' Always called, whatever disposing is, so the base Form can release its window handle and
        ' child controls.
        MyBase.Dispose(disposing)
    End Sub

    ''' <summary>
    ''' Windows Forms needs a single-threaded apartment for COM-based features such as the open,
    ''' save and print dialogs, the clipboard, and drag and drop. Without STAThread those can fail
    ''' at run time.
    ''' </summary>
    <STAThread()> Public Shared Sub Main()
        ' Shows the form and runs the message loop on this thread. Run returns, and the program
        ' ends, when this form closes.
        Application.Run(New BikeDesigner)
    End Sub
End Class
