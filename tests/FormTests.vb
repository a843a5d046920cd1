Imports System.Globalization
Imports System.Threading
Imports System.Windows.Forms
Imports Xunit

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Drives the MBACalc window as a user does: fields typed, the button's tab selected, the button
''' clicked. A MsgBox is modal, so Press closes it itself and hands back the text it showed.
''' </summary>
Public Class FormTests
    Implements IDisposable

    Private ReadOnly form As MBACalc

    Public Sub New()
        Thread.CurrentThread.CurrentCulture = New CultureInfo("en-US")
        form = New MBACalc()
        form.Show()
        Application.DoEvents()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        form.Close()
        form.Dispose()
    End Sub

    Private Function Find(name As String) As Control
        Return form.Controls.Find(name, True).Single()
    End Function

    ''' <summary>Fills the fields given as name, value pairs, clicks the button and returns the
    ''' text of the message box it showed, or Nothing.</summary>
    Private Function Press(button As String, ParamArray fields() As String) As String
        For i As Integer = 0 To fields.Length - 1 Step 2
            Find(fields(i)).Text = fields(i + 1)
        Next
        Dim target = CType(Find(button), Button)
        Dim tabs = CType(Find("btnGarmanKohlhagen"), TabControl)
        Dim page As Control = target
        Do Until TypeOf page Is TabPage
            page = page.Parent
        Loop
        tabs.SelectedTab = CType(page, TabPage)
        Application.DoEvents()
        Dim shown As String = Nothing
        Dim closer As New Windows.Forms.Timer With {.Interval = 50}
        AddHandler closer.Tick,
            Sub()
                For Each box In Application.OpenForms.Cast(Of Form)().Where(Function(f) f IsNot form).ToList()
                    shown = CStr(box.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(box))
                    box.Close()
                Next
            End Sub
        closer.Start()
        Try
            target.PerformClick()
        Finally
            closer.Stop()
        End Try
        Return shown
    End Function

    Private Function Shows(label As String) As String
        Return Find(label).Text
    End Function

    <Fact>
    Public Sub FormStartsWithItsFourteenTabs()
        Dim tabs = CType(Find("btnGarmanKohlhagen"), TabControl)
        Assert.Equal(14, tabs.TabPages.Count)
        Assert.Equal("Marketing", tabs.TabPages(0).Text)
        Assert.NotNull(form.Icon)
    End Sub

    <Fact>
    Public Sub SellingPriceFromCostAndGrossMargin()
        Assert.Null(Press("btnSellingPrice", "txtCost", "60", "txtGrossMargin", "0.4"))
        Assert.Equal("$100.00", Shows("lblSellingPrice"))
    End Sub

    <Fact>
    Public Sub EmptyFieldAsksToFillInAllFieldsAndKeepsTheResult()
        Dim before = Shows("lblSellingPrice")
        Assert.Equal("Fill in all fields", Press("btnSellingPrice", "txtCost", "", "txtGrossMargin", "0.4"))
        Assert.Equal(before, Shows("lblSellingPrice"))
    End Sub

    <Fact>
    Public Sub LettersAskForNumbersOnlyAndKeepTheResult()
        Dim before = Shows("lblSellingPrice")
        Assert.Equal("Enter Numbers only", Press("btnSellingPrice", "txtCost", "sixty", "txtGrossMargin", "0.4"))
        Assert.Equal(before, Shows("lblSellingPrice"))
    End Sub
End Class
