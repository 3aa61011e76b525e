''' <summary>
''' Main window of a menu-driven launcher. The shared Main starts the message loop on this form.
''' Each menu item's Click handler does one of three things: opens a modal dialog, ends the program,
''' or starts an external executable at a fixed absolute path under Program Files. The handlers
''' share no fields, so each click is independent of the others. One item puts its executable behind
''' a password typed into an InputBox and compared against a local string.
''' </summary>
Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' InitializeComponent creates the controls, including the menu items. The Handles clauses on
    ''' the handlers below bind to those items' Click events, so any added item must exist here
    ''' before its handler can fire.
    ''' </summary>
    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    ''' <summary>
    ''' Windows Forms needs a single-threaded apartment for common dialogs and the clipboard, so the
    ''' entry point carries STAThread.
    ''' </summary>
    <STAThread()> _
    Public Shared Sub Main()
        ' Application.Run blocks until this form closes, and the program returns from Main at that
        ' point.
        Application.Run(New Form1())
    End Sub

    Private Sub MenuItem3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem3.Click

    End Sub

    ''' <summary>
    ''' End halts the whole program immediately, instead of closing the form and letting
    ''' Application.Run return.
    ''' </summary>
    Private Sub MenuItem4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem4.Click
        End

    End Sub

    Private Sub MenuItem7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem7.Click
        ' The dialog is modal, so this handler waits on ShowDialog until the user closes the
        ' dialog.
        Dim readMe As New Form2
        readMe.ShowDialog()
        ' A form shown with ShowDialog is only hidden when closed, not disposed, so it is released
        ' here explicitly.
        readMe.Dispose()
    End Sub

    Private Sub MenuItem8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem8.Click
        ' The path is absolute, so the tool must be installed at exactly this location. If the
        ' file is missing, Process.Start raises an exception that leaves this click handler.
        Process.Start("C:\Program Files\HTK\hht\hht.exe")
    End Sub

    Private Sub MenuItem17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem17.Click
        ' Folder and file names contain spaces, which is fine because the whole string is passed
        ' as one file name rather than as a command line.
        Process.Start("C:\Program Files\HTK\Chunk Adder\AddChunksCompress.exe")
    End Sub

    Private Sub MenuItem9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem9.Click
        Process.Start("C:\Program Files\HTK\hmt\hmt.exe")
    End Sub

    Private Sub MenuItem10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem10.Click
        Process.Start("C:\Program Files\HTK\xinject\xinject.exe")
    End Sub

    Private Sub MenuItem11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem11.Click
        Process.Start("C:\Program Files\HTK\sparkedit\sparkedit.exe")
    End Sub

    Private Sub MenuItem13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem13.Click
        Process.Start("C:\Program Files\HTK\ppfomatic\ppfomatic.exe")
    End Sub

    Private Sub MenuItem14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem14.Click
        Process.Start("C:\Program Files\HTK\ppfstudio\ppfstudio.exe")
    End Sub

    Private Sub MenuItem15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem15.Click
        Process.Start("C:\Program Files\HTK\adi\adi.exe")
    End Sub

    Private Sub MenuItem16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem16.Click
        ' The folder name carries a release label, so installing a different release elsewhere
        ' means changing this string.
        Process.Start("C:\Program Files\HTK\Ch2r v0.9.3\Ch2r.exe")
    End Sub

    Private Sub MenuItem12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem12.Click
        Process.Start("C:\Program Files\HTK\DotHalo v1.0b3.0\DotHalo.exe")
    End Sub

    Private Sub MenuItem18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem18.Click
        ' The executable name differs from its folder name, so both parts must match the installed
        ' layout.
        Process.Start("C:\Program Files\HTK\CordFinder and Player Spawn\CordFindFinal.exe")
    End Sub

    Private Sub MenuItem19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem19.Click
        Process.Start("C:\Program Files\HTK\Cxbx-0.7.8c\Cxbx.exe")
    End Sub

    Private Sub MenuItem20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem20.Click
        Process.Start("C:\Program Files\HTK\Encryptomatic Signature\Encryptomatic Signature.exe")
    End Sub

    Private Sub MenuItem21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem21.Click
        Process.Start("C:\Program Files\HTK\EvoxTrainerMaker\EasyETM.exe")
    End Sub

    Private Sub MenuItem22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem22.Click
        Process.Start("C:\Program Files\HTK\h2edit\h2edit.exe")
    End Sub

    Private Sub MenuItem23_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem23.Click
        Process.Start("C:\Program Files\HTK\H2MapProtector\H2MapProtector.exe")
    End Sub

    Private Sub MenuItem24_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem24.Click
        Process.Start("C:\Program Files\HTK\SerenityV2\Serenity.exe")
    End Sub

    Private Sub MenuItem25_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem25.Click
        Process.Start("C:\Program Files\HTK\Seat Adder\AddSeats.exe")
    End Sub

    Private Sub MenuItem26_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem26.Click
        ' Other handlers below point to this same executable.
        Process.Start("C:\Program Files\HTK\Sav3r\Sav3r.exe")
    End Sub

    Private Sub MenuItem27_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem27.Click
        Process.Start("C:\Program Files\HTK\Qwix101\Qwix.exe")
    End Sub

    Private Sub MenuItem28_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Targets the same executable as MenuItem26_Click.
        Process.Start("C:\Program Files\HTK\Sav3r\Sav3r.exe")
    End Sub

    Private Sub MenuItem29_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem29.Click
        ' The file name here is shorter than its folder name and must match the file on disk
        ' exactly.
        Process.Start("C:\Program Files\HTK\Model Sizer\Mode.exe")

    End Sub

    Private Sub MenuItem30_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem30.Click
        Process.Start("C:\Program Files\HTK\MapResig\SameSig2.exe")
    End Sub

    Private Sub MenuItem31_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem31.Click
        Process.Start("C:\Program Files\HTK\Map Resigner\Map Resigner.exe")
    End Sub

    Private Sub MenuItem32_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Same target as MenuItem26_Click and MenuItem28_Click.
        Process.Start("C:\Program Files\HTK\Sav3r\Sav3r.exe")
    End Sub

    Private Sub MenuItem33_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem33.Click
        Process.Start("C:\Program Files\HTK\InsolenceV1\Insolence.exe")
    End Sub

    Private Sub MenuItem35_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' The executable name contains spaces, and Process.Start accepts it as a single file name.
        Process.Start("C:\Program Files\HTK\halo 2 control\Halo2 Control Center.exe")
    End Sub

    Private Sub MenuItem36_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem36.Click
        Process.Start("C:\Program Files\HTK\Halo2WingDings\Halo2WingDings.exe")
    End Sub

    Private Sub MenuItem37_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem37.Click
        Process.Start("C:\Program Files\HTK\Halo2TrainerEditor\EditSigmundTrainer.exe")
    End Sub

    Private Sub MenuItem38_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem38.Click
        Process.Start("C:\Program Files\HTK\Halo2StatsViewer\Halo2StatsViewer.exe")
    End Sub

    Private Sub MenuItem39_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem39.Click
        ' The folder name includes a release label, like the other versioned paths above.
        Process.Start("C:\Program Files\HTK\H2X v4.20\h2x.exe")
    End Sub

    Private Sub MenuItem40_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Process.Start("C:\Program Files\HTK\H2PM\H2PM.exe")

    End Sub

    Private Sub MenuItem41_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem41.Click
        Process.Start("C:\Program Files\HTK\Xvi32\XVI32.exe")
    End Sub

    Private Sub MenuItem42_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem42.Click
        Process.Start("C:\Program Files\HTK\XSavSig005\XSavSig.exe")
    End Sub

    Private Sub MenuItem43_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem43.Click
        ' The launched file keeps a default project output name, so the folder name alone tells
        ' which tool this is.
        Process.Start("C:\Program Files\HTK\Uber Super Dooper Ranodmizer\WindowsApplication3.exe")

    End Sub

    ''' <summary>
    ''' This is the handler actually bound to MenuItem28, and it puts a password check in front of
    ''' the launch.
    ''' </summary>
    Private Sub MenuItem28_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem28.Click
        Dim inPass As String
        ' The expected value lives only in this local string, so changing the password means
        ' editing and rebuilding this line.
        Dim PASSWORD As String = "YOUR_PASSWORD_HERE"
        ' InputBox returns whatever text the user typed, or an empty string when the prompt is
        ' cancelled.
        inPass = InputBox("please enter a password for this tool")

        ' Only an exact match with PASSWORD starts the extractor. Any other entry, including a
        ' cancelled prompt, falls through to the message box.
        If inPass = PASSWORD Then
            Process.Start("C:\Program Files\HTK\Bsp extractor\H2_BSP_Extractor.exe")

        Else
            MsgBox("sorry you wont crack this pass!")

        End If

    End Sub

    Private Sub MenuItem6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem6.Click
        ' Uses the same modal show-then-dispose pattern as MenuItem7_Click, here with Form3.
        Dim about As New Form3
        about.ShowDialog()
        about.Dispose()
    End Sub

    Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox1.Click

    End Sub
End Class
