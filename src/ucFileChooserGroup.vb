Public Class ucFileChooserGroup
    'This class will work with sets of grouped controls called rbThisFileX, btnChooseFileX and tbxFilePathX,
    'where X represents a progressive number (1, 2, 3, etc) in the group.
    'In any case, it will query for how many of this single control there is, by querying the groupbox

    Private strDay As String
    Private intControlMargin As Integer = 6

    Public Property Label() As String
        Get
            Return gbFiles.Text
        End Get
        Set(ByVal value As String)
            gbFiles.Text = value
        End Set
    End Property

    Public Property Day() As String
        Get
            Return strDay
        End Get
        Set(ByVal value As String)
            strDay = value
        End Set
    End Property

    'Return how many file choosers this group has
    Public ReadOnly Property FileChooserCount() As Integer
        Get
            ' The group box holds three controls per chooser, so this is 2 here.
            Return gbFiles.Controls.Count \ 3
        End Get
    End Property

    Default Public Property FilePath(ByVal intFileChooserNumber As Integer) As String
        'Return the file path for the file chooser number intFileChooserNumber
        Get
            ' The number must match a designer name suffix, 1 or 2. Any other number finds no
            ' control, and reading Text then throws.
            Return gbFiles.Controls("tbxFilePath" & intFileChooserNumber).Text
        End Get
        Set(ByVal value As String)
            gbFiles.Controls("tbxFilePath" & intFileChooserNumber).Text = value
        End Set
    End Property

    Public Property IsChecked(ByVal intFileChooserNumber As Integer) As Boolean
        'Return whether the radio button corresponding to the file chooser group intFileChooserNumber is checked
        Get
            Return CType(gbFiles.Controls("rbThisFile" & intFileChooserNumber), RadioButton).Checked
        End Get
        Set(ByVal value As Boolean)
            CType(gbFiles.Controls("rbThisFile" & intFileChooserNumber), RadioButton).Checked = value
        End Set
    End Property

    'Get the selected file
    Public Property SelectedFile() As String
        Get
            If rbThisFile1.Checked Then
                Return tbxFilePath1.Text
            ElseIf rbThisFile2.Checked Then
                Return tbxFilePath2.Text
            End If
            Return ""
        End Get
        Set(ByVal value As String)
            ' If neither radio button is checked, the value is dropped. The browse buttons are
            ' only enabled for the checked chooser, so the FileOk handler always has a target.
            If rbThisFile1.Checked Then
                tbxFilePath1.Text = value
            ElseIf rbThisFile2.Checked Then
                tbxFilePath2.Text = value
            End If
        End Set
    End Property

    'Get the extension of the selected file
    Public ReadOnly Property SelectedFileExtension() As String
        Get
            Dim strFileName As String
            ' Takes the part after the last backslash, then the part after its last dot, without
            ' the dot: "C:\Sounds\Rooster.wav" gives "Rooster.wav", then "wav". A name with no dot
            ' comes back whole, and an empty selection gives "".
            strFileName = Me.SelectedFile.Split("\").GetValue(Me.SelectedFile.Split("\").GetUpperBound(0))
            Return strFileName.Split(".").GetValue(strFileName.Split(".").GetUpperBound(0))
        End Get
    End Property

    Private Sub FileChooserGroup_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
    End Sub

    ''' <summary>
    ''' Only the checked chooser's text box and button are enabled, so typed and browsed paths
    ''' always go to the file SelectedFile reports.
    ''' </summary>
    Private Sub CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbThisFile1.CheckedChanged, rbThisFile2.CheckedChanged
        If rbThisFile1.Checked = True Then
            tbxFilePath1.Enabled = True
            btnChooseFile1.Enabled = True
            rbThisFile2.Checked = False
            tbxFilePath2.Enabled = False
            btnChooseFile2.Enabled = False
        ElseIf rbThisFile2.Checked = True Then
            rbThisFile1.Checked = False
            tbxFilePath1.Enabled = False
            btnChooseFile1.Enabled = False
            tbxFilePath2.Enabled = True
            btnChooseFile2.Enabled = True
        End If
    End Sub

    Private Sub btnChooseFile1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnChooseFile1.Click, btnChooseFile2.Click
        OpenFileDialog1.Filter = "Media Files (.mpg;.avi;.wma;.mov;.wav;.mp3)|*.mpg;*.avi;*.wma;*.mov;*.wav;*.mp3|Playlist Files (.wpl))|*.wpl|All Files|*.*"
        If Me.SelectedFile = "" Then
            OpenFileDialog1.FileName() = My.Application.Info.DirectoryPath & "\Sound Files\Rooster.wav"
        Else
            OpenFileDialog1.FileName() = Me.SelectedFile
        End If
        ' The chosen path is stored in the FileOk handler. Cancelling leaves the path unchanged.
        OpenFileDialog1.ShowDialog()
    End Sub

    Private Sub objOpenFile_FileOk(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles OpenFileDialog1.FileOk
        Me.SelectedFile = OpenFileDialog1.FileName
    End Sub

    Private Sub Textbox_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles tbxFilePath1.LostFocus, tbxFilePath2.LostFocus
        ' An empty box is allowed and is not checked for a file.
        If sender.Text <> "" Then
            If Not IO.File.Exists(sender.Text) Then
                MsgBox("File does not exist.")
                sender.Text = ""
            End If
        End If
    End Sub

End Class
