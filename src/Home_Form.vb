<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Home_Form
    Inherits System.Windows.Forms.Form

    'Обязательно для конструктора форм Windows Forms
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' App_Label19 and the App_Box picture boxes are declared WithEvents, so any method in this
    ''' partial class whose Handles clause names one of them is attached when the field is assigned,
    ''' and assigning a new control to the field moves those handlers to it.
    ''' </summary>
    Friend WithEvents App_Label19 As System.Windows.Forms.Label
    Friend WithEvents App_Box18 As System.Windows.Forms.PictureBox
    Friend WithEvents App_Box16 As System.Windows.Forms.PictureBox
    Friend WithEvents App_Box17 As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' The numeric suffixes are the only link between an update box, its download button, its label
    ''' and its separator; nothing in these declarations ties them together, so renaming one control
    ''' in a set leaves the others unchanged.
    ''' </summary>
    Friend WithEvents UpdateBox_1 As System.Windows.Forms.PictureBox
    Friend WithEvents Separator_1 As System.Windows.Forms.Label
    Friend WithEvents UpdateBox8 As System.Windows.Forms.PictureBox
    Friend WithEvents Update_Download8 As System.Windows.Forms.Button
    Friend WithEvents UpdateLabel8 As System.Windows.Forms.Label
    Friend WithEvents Separator_9 As System.Windows.Forms.Label
    Friend WithEvents Update_Download7 As System.Windows.Forms.Button
    Friend WithEvents UpdateLabel7 As System.Windows.Forms.Label
    Friend WithEvents Separator_8 As System.Windows.Forms.Label
    Friend WithEvents Update_Download6 As System.Windows.Forms.Button
    Friend WithEvents UpdateLabel6 As System.Windows.Forms.Label
    Friend WithEvents Separator_6 As System.Windows.Forms.Label
    Friend WithEvents Update_Download5 As System.Windows.Forms.Button
    Friend WithEvents UpdateLabel5 As System.Windows.Forms.Label
    Friend WithEvents Separator_5 As System.Windows.Forms.Label
    Friend WithEvents Update_Download4 As System.Windows.Forms.Button
    Friend WithEvents UpdateLabel4 As System.Windows.Forms.Label
    Friend WithEvents Separator_4 As System.Windows.Forms.Label
    Friend WithEvents Update_Download3 As System.Windows.Forms.Button
    Friend WithEvents UpdateLabel3 As System.Windows.Forms.Label
    Friend WithEvents Separator_3 As System.Windows.Forms.Label
    Friend WithEvents Update_Download2 As System.Windows.Forms.Button
    Friend WithEvents UpdateLabel2 As System.Windows.Forms.Label
    Friend WithEvents Separator_2 As System.Windows.Forms.Label
    ''' <summary>
    ''' As ListBox controls, these lists hold their entries as Objects in Items; code that uses an
    ''' index from one list to read another depends on the lists keeping the same order and length.
    ''' </summary>
    Friend WithEvents NameList As System.Windows.Forms.ListBox
    ''' <summary>
    ''' Downloader is declared WithEvents, so its progress and completion events reach handlers
    ''' through Handles clauses; a WebClient runs only one asynchronous operation at a time, and
    ''' starting a second while one is pending throws NotSupportedException.
    ''' </summary>
    Friend WithEvents Downloader As System.Net.WebClient
    ''' <summary>
    ''' There are two separate save dialogs, so each keeps its own FileName, filter and initial
    ''' directory between uses.
    ''' </summary>
    Friend WithEvents SaveMyHomeDownload As System.Windows.Forms.SaveFileDialog
    ''' <summary>
    ''' A NotifyIcon stays in the notification area until it is hidden or disposed, so closing the
    ''' form without doing either can leave the icon behind.
    ''' </summary>
    Friend WithEvents MIcon As System.Windows.Forms.NotifyIcon
    Friend WithEvents ExtensionList As System.Windows.Forms.ListBox
    Friend WithEvents DownloadPercent As System.Windows.Forms.Label
    Friend WithEvents Cancel_Download As System.Windows.Forms.Button
    Friend WithEvents URLList As System.Windows.Forms.ListBox
    Friend WithEvents SaveMyDownload As System.Windows.Forms.SaveFileDialog
    Friend WithEvents UpdateBox10 As System.Windows.Forms.PictureBox
    Friend WithEvents Update_Download10 As System.Windows.Forms.Button
    Friend WithEvents UpdateLabel10 As System.Windows.Forms.Label
    Friend WithEvents Separator_10 As System.Windows.Forms.Label
    Friend WithEvents UpdateBox9 As System.Windows.Forms.PictureBox
    Friend WithEvents Update_Download9 As System.Windows.Forms.Button
    Friend WithEvents UpdateLabel9 As System.Windows.Forms.Label
    Friend WithEvents UpdateBox7 As System.Windows.Forms.PictureBox
    Friend WithEvents UpdateBox6 As System.Windows.Forms.PictureBox
    Friend WithEvents UpdateBox5 As System.Windows.Forms.PictureBox
    Friend WithEvents UpdateBox4 As System.Windows.Forms.PictureBox
    Friend WithEvents UpdateBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents UpdateBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents Bottom_1 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents SpeedMeter As System.Windows.Forms.Label
    Friend WithEvents UpdateBox11 As System.Windows.Forms.PictureBox
    Friend WithEvents Update_Download11 As System.Windows.Forms.Button
    Friend WithEvents UpdateLabel11 As System.Windows.Forms.Label
    Friend WithEvents Separator_11 As System.Windows.Forms.Label
    Friend WithEvents UpdateBox12 As System.Windows.Forms.PictureBox
    Friend WithEvents Update_Download12 As System.Windows.Forms.Button
    Friend WithEvents UpdateLabel12 As System.Windows.Forms.Label
    Friend WithEvents Separator_12 As System.Windows.Forms.Label
    Friend WithEvents UpdateBox14 As System.Windows.Forms.PictureBox
    Friend WithEvents Update_Download14 As System.Windows.Forms.Button
    Friend WithEvents UpdateLabel14 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents UpdateBox13 As System.Windows.Forms.PictureBox
    Friend WithEvents Update_Download13 As System.Windows.Forms.Button
    Friend WithEvents UpdateLabel13 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label

    ''' <summary>
    ''' Both names are Private because Dim at class level means Private, and they stay Nothing until
    ''' assigned, so reading them before a download is set up yields Nothing.
    ''' </summary>
    Dim DownloadName As String
    Dim FinalName As String
    ''' <summary>
    ''' These Boolean flags start as False; they are plain fields and are not synchronised across
    ''' threads.
    ''' </summary>
    Dim IsDownloadInProgress As Boolean
    ''' <summary>
    ''' sw is Nothing until a Stopwatch is created and assigned to it, so calling Start, Stop or
    ''' Elapsed before that throws NullReferenceException.
    ''' </summary>
    Dim sw As Stopwatch
    Dim IsDownloadCanceled As Boolean
    Dim IsDownloadApps As Boolean

End Class
