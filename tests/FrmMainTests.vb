''' <summary>
''' Tests the main form by driving it as a user would. xUnit builds a new instance for each test, so
''' each test gets its own shown frmMain, which Dispose closes afterwards. Helpers find controls by
''' their Name, click real buttons with PerformClick, and read the four boxes back in a fixed order.
''' The About test closes its modal box from a timer, since the click does not return while the box
''' is open.
''' </summary>
Public Class FrmMainTests
    Implements IDisposable

    ' frmMain as the program makes it; its controls are reached by name and its real buttons clicked.
    Private ReadOnly form As New WindowsApplication1.frmMain()

    Public Sub New()
        form.Show()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        form.Dispose()
    End Sub

    Private Function Field(ByVal name As String) As Control
        ' The string indexer matches a control's Name and returns Nothing when there is no match,
        ' so a misspelled name fails later, on .Text or the cast.
        Return form.Controls(name)
    End Function

    Private Sub Click(ByVal name As String)
        CType(form.Controls(name), Button).PerformClick()
    End Sub

    Private Function Fields() As String()
        ' Every expected array in these tests follows this order.
        Return {Field("txtDez").Text, Field("txtHex").Text, Field("txtOkt").Text, Field("txtASCII").Text}
    End Function

    <Fact>
    Public Sub UmrechnenFillsTheOtherThreeFromTheFirstNonEmptyField()
        Dim names() As String = {"txtDez", "txtHex", "txtOkt", "txtASCII"}
        Dim inputs() As String = {"122", "7A", "172", "zq"}
        For i As Integer = 0 To 3
            ' Resetting first keeps the previous pass's filled boxes from being taken as the first
            ' non-empty field.
            Click("cmdReset")
            Field(names(i)).Text = inputs(i)
            Click("cmdUmrechnen")
            Dim expected() As String = {"122", "7A", "172", "z"}
            ' The typed box keeps its input unchanged, and only its first character counts: "zq"
            ' keeps "zq" while the others get 122, 7A and 172.
            expected(i) = inputs(i)
            Assert.Equal(expected, Fields())
        Next
    End Sub

    <Fact>
    Public Sub UmrechnenMarksADezimalThatIsNoNumber()
        Field("txtDez").Text = "abc"
        Click("cmdUmrechnen")
        Assert.Equal(Drawing.Color.Tomato, Field("txtDez").BackColor)
        Assert.Equal({"keine Zahl", "", "", ""}, Fields())
    End Sub

    <Fact>
    Public Sub UmrechnenMarksAFieldItCannotConvert()
        ' A Dezimal with no character, a Hexadezimal and an Oktal that are no number.
        Dim names() As String = {"txtDez", "txtHex", "txtOkt"}
        Dim inputs() As String = {"300", "ZZ", "89"}
        For i As Integer = 0 To 2
            Click("cmdReset")
            Field(names(i)).Text = inputs(i)
            Click("cmdUmrechnen")
            Dim expected() As String = {"", "", "", ""}
            expected(i) = "keine Zahl"
            Assert.Equal(expected, Fields())
            Assert.Equal(Drawing.Color.Tomato, Field(names(i)).BackColor)
        Next
    End Sub

    <Fact>
    Public Sub ResetEmptiesAllFourFields()
        Field("txtDez").Text = "65"
        Click("cmdUmrechnen")
        Click("cmdReset")
        Assert.Equal({"", "", "", ""}, Fields())
    End Sub

    <Fact>
    Public Sub HelpShowsTheAboutBox()
        Dim title As String = Nothing, text As String = Nothing
        ' Its Tick runs on the message loop that the modal box keeps pumping, about every 200 ms.
        Dim closer As New Timer With {.Interval = 200}
        AddHandler closer.Tick,
            Sub()
                For Each box As Form In Application.OpenForms
                    ' Any open form other than the test's own is taken to be the about box.
                    If box IsNot form Then
                        ' Stopping first keeps a later tick from handling the same box again.
                        closer.Stop()
                        title = box.Text
                        ' Mono draws the box's text itself and keeps it in this field.
                        text = CStr(box.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(box))
                        box.Close()
                        Exit For
                    End If
                Next
            End Sub
        closer.Start()
        Click("cmdHelp")
        Assert.Equal("About...", title)
        Assert.Equal("Programmiert von Erik Sommerfeld" & vbNewLine & "Version: 0.1", text)
    End Sub
End Class
