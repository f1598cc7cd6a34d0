Imports Gold_EasyStart.workIni

Partial Public Class Form1
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    Public pcverze As String = "951"
    ''' <summary>
    ''' Built from the program folder, not the working directory, so the INI files stay beside the
    ''' executable.
    ''' </summary>
    Public ini As IniReader = New IniReader(My.Application.Info.DirectoryPath & "\set.ini")
    ' Deklarace IniReaderů
    ''' <summary>
    ''' Holds the per-period totals: one section per item name, one key per day, value is the
    ''' summed play count.
    ''' </summary>
    Public iniStat As IniReader = New IniReader(My.Application.Info.DirectoryPath & "\stat9.ini"), iniStatTemp As IniReader = New IniReader(My.Application.Info.DirectoryPath & "\statTemp.ini")
    Public oznaceniprogramu As String = "1995"
    Public aktivováno As SByte = -1, Aktualizovat As SByte = -1
    Public actPointPage As String = "http://miniaplikace.blueboard.cz/dcounter.php?hid=YOUR_COUNTER_ID&down=true&url=http://downloads.example/aktivace/GES_95"
    Public timOProgramu_ID_mess As Integer = 0

    Private setGraphicsEffects As Boolean = True, vyvoláníNeaktivace As Boolean = False
    ''' <summary>
    ''' Ends with the directory separator, so file names are appended directly.
    ''' </summary>
    Private apppath As String = My.Application.Info.DirectoryPath & IO.Path.DirectorySeparatorChar
    Private ini7 As IniReader = New IniReader(apppath & "data7.ini")
    ''' <summary>
    ''' First section of the current group of ten: 1, 11 or 21, set by the group buttons.
    ''' </summary>
    Private zvolenásekce As Integer = 1, zvolenáSekceOd As Integer = 1, zvolenápoložka As String = ""
    Private message As String = "nezobrazeno"
    Private načítáníPoložky As Boolean = True
    Private delsection As Integer = 0

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' Components are released only on explicit disposal, not during finalization.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' In Finally so the base form is disposed even if releasing components throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

    Public Sub New()
        InitializeComponent()
    End Sub
End Class
