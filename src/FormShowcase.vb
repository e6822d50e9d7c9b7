''' <summary>
''' Runs a full-screen slideshow of product pictures. LoadDataSetShowcase fills TableBilder with the
''' comment and picture file name of each flagged product and records the last row index, and
''' GetNextImageID then primes the first row. Each Timer1 tick shows the primed picture and comment,
''' then advances the shared row index, wrapping back to the first row. Clicking the picture toggles
''' the show. Escape or a second click stops it and sets the label to "S t a r t", the text that
''' LabelSCText_Click matches to start again.
''' </summary>
Public Class FormShowcase
    Dim rm As System.Resources.ResourceManager = New System.Resources.ResourceManager("MyBusiness.WinFormStrings", System.Reflection.Assembly.GetExecutingAssembly())

    'SC=Showcase
    Dim DataSet_Showcase As New DataSet
    Dim DataTable_Showcase As DataTable = DataSet_Showcase.Tables("TableBilder")
    ''' <summary>
    ''' Ends as the last row index (Rows.Count - 1), and stays -1 if nothing loads.
    ''' </summary>
    Dim ZeilenIDMax As Integer = -1

    'SC-Substituents
    Dim ImageID As String = String.Empty
    Dim Image2ID As String = String.Empty
    Dim Zeile As DataRow
    ''' <summary>
    ''' Index of the row GetNextImageID reads next, one step ahead of the picture shown by the
    ''' timer.
    ''' </summary>
    Dim Zeilenindex As Integer = 0
    Dim Comments As String = String.Empty

    Private Sub FormShowcase_FormClosing(ByVal sender As Object, _
          ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        CursorHide(False)
        Timer1.Enabled = False
        Me.Dispose()
    End Sub

    Private Sub FormShowcase_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        If e.KeyCode = Keys.Escape Then
            CursorHide(False)
            Timer1.Enabled = False
            Me.FormBorderStyle = Windows.Forms.FormBorderStyle.Sizable
            Me.LabelSCText.Visible = True
            Me.LabelSCText.Text = "S t a r t"
        End If
    End Sub

    ''' <summary>
    ''' Each step has its own Try, so a failure in layout or loading still lets the later steps run.
    ''' The final GetNextImageID fills ImageID and Comments before the first tick.
    ''' </summary>
    Private Sub FormShowcase_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            LabelSCTextCenter()
            LabelSCTextPositionVertical()

            Me.LabelSCText.TextAlign = ContentAlignment.BottomCenter
        Catch ex As Exception
        End Try

        Try
            LoadDataSetShowcase()
        Catch ex As Exception
        End Try

        Try
            GetNextImageID()
        Catch ex As Exception
        End Try

    End Sub

    Private Sub LoadDataSetShowcase()
        Try

            ' Removes rows from an earlier fill so they are not appended a second time.
            DataSet_Showcase.Clear()

            Dim AccessConnection As OleDb.OleDbConnection
            Dim AccessDataAdapter As OleDb.OleDbDataAdapter
            Dim ConnString As String
            Dim SQLString As String

            ConnString = getConnStore()
            AccessConnection = New OleDb.OleDbConnection(ConnString)
            SQLString = "SELECT Comments, Image1, Image2 FROM Products WHERE (Image1 <>'' AND YesNo1 = True)"
            AccessDataAdapter = New OleDb.OleDbDataAdapter(SQLString, AccessConnection)
            ' Fill opens and closes the connection itself and creates the TableBilder table in the
            ' set if it is not there.
            AccessDataAdapter.Fill(DataSet_Showcase, "TableBilder")
        Catch ex As Exception

        End Try

        Try
            Dim Zeile As DataRow
            ' Counts the rows to set ZeilenIDMax. If the fill failed, the table is missing, the
            ' loop throws, and the message box reports it.
            For Each Zeile In DataSet_Showcase.Tables("TableBilder").Rows
                ZeilenIDMax = ZeilenIDMax + 1
            Next

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub GetNextImageID()
        Try
            Zeile = DataSet_Showcase.Tables("TableBilder").Rows(Zeilenindex)
            ImageID = Zeile("Image1").ToString
            Comments = Zeile("Comments").ToString

            ' With three rows, ZeilenIDMax is 2, so the index runs 0, 1, 2, then back to 0. With
            ' no rows, Rows(0) throws before this point and the fields keep their previous values.
            Select Case Zeilenindex
                Case Is < ZeilenIDMax
                    Zeilenindex = Zeilenindex + 1
                Case ZeilenIDMax
                    Zeilenindex = 0
            End Select
        Catch ex As Exception

        End Try
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Try
            ' Image1 holds a file name relative to the ImagePath setting. The system's separator:
            ' under Mono the picture decoder gets the path unmapped, and "\" is no separator there.
            Me.PictureBox1.Image = Image.FromFile(My.Settings.ImagePath & IO.Path.DirectorySeparatorChar & ImageID)
            Me.PictureBox1.SizeMode = PictureBoxSizeMode.Zoom
            Me.LabelSCText.Text = Comments

            ' An empty comment hides the label. Otherwise the label is placed again from its
            ' current size before it is shown.
            Select Case Comments
                Case String.Empty
                    Me.LabelSCText.Visible = False
                Case Else
                    LabelSCTextCenter()
                    LabelSCTextPositionVertical()
                    Me.LabelSCText.Visible = True
            End Select
        Catch ex As Exception
        End Try

        Try
            GetNextImageID()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox1.Click
        Dim TrueVAL As Boolean = True
        ' Timer1.Enabled holds the show's running state. The interval is not set here; it is set
        ' only in LabelSCText_Click.
        Select Case Timer1.Enabled
            Case False
                CursorHide(True)
                LabelSCText.Text = rm.GetString("String20")
                LabelSCTextCenter()
                LabelSCTextPositionVertical()
                FormBorderStyle = Windows.Forms.FormBorderStyle.None
                Timer1.Enabled = True

            Case TrueVAL
                CursorHide(False)
                Me.Timer1.Enabled = False
                Me.FormBorderStyle = Windows.Forms.FormBorderStyle.Sizable
                Me.LabelSCText.Visible = True
                Me.LabelSCText.Text = "S t a r t"
                LabelSCTextCenter()
                LabelSCTextPositionVertical()
        End Select
    End Sub

    Private Sub LabelSCTextCenter()
        Try
            Dim BreiteInt As Integer = Me.PictureBox1.Width
            Dim LabelBreiteInt As Integer = Me.LabelSCText.Width
            Dim BreiteDbl As Double = LabelBreiteInt / 2
            Dim PosVbreiteDbl As Double = BreiteInt / 2
            ' Assigning the Double to an Integer rounds half to even: a picture 801 wide and a
            ' label 200 wide give 400.5 - 100 = 300.5, so Left becomes 300.
            Dim LeftIntLabel As Integer = PosVbreiteDbl - BreiteDbl
            Me.LabelSCText.Left = LeftIntLabel

        Catch ex As Exception
        End Try
    End Sub

    Private Sub LabelSCTextPositionVertical()
        Try
            Dim CALC As Integer = CInt(Me.PictureBox1.Location.Y + Me.PictureBox1.Height)
            ' Puts the label's bottom BottomDistance above the picture's bottom: Y 10, height 600,
            ' label height 30 and distance 20 give a Top of 560.
            Me.LabelSCText.Top = CALC - Me.LabelSCText.Height - My.Settings.BottomDistance
        Catch ex As Exception
        End Try
    End Sub

    Private Sub LabelSCText_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LabelSCText.Click
        ' Only the "S t a r t" text, set by Escape or by stopping through a picture click, starts
        ' the show here.
        Select Case Me.LabelSCText.Text
            Case "S t a r t"
                Me.FormBorderStyle = Windows.Forms.FormBorderStyle.None
                LabelSCText.Text = rm.GetString("String20")
                CursorHide(True)
                Try
                    Me.Timer1.Enabled = True
                    Me.Timer1.Interval = My.Settings.ShowcaseSpeed
                Catch ex As Exception

                End Try


        End Select
    End Sub

    ''' <summary>
    ''' True hides the pointer while the show runs. False restores the default cursor and shows it,
    ''' as done on closing and on stopping.
    ''' </summary>
    Private Sub CursorHide(ByVal YESNO As Boolean)
        Dim TrueVal As Boolean = True
        Select Case YESNO
            Case False
                Me.Cursor = Cursors.Default
                Cursor.Show()
            Case TrueVal
                Cursor.Hide()
        End Select

    End Sub

End Class
