''' <summary>
''' Drives the shown Generator form through its own controls, found by their names.
''' </summary>
Public Class GeneratorTests
    Implements IDisposable

    ''' <summary>
    ''' xUnit builds a new instance for each test, so every test gets its own form, and Dispose
    ''' tears it down afterwards.
    ''' </summary>
    Private ReadOnly form As New Generator()

    Public Sub New()
        ' Showing the form lists it in Application.OpenForms, which the empty-cell test relies on
        ' when it excludes this form by reference.
        form.Show()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        form.Dispose()
    End Sub

    Private Function Find(Of T As Control)(name As String) As T
        ' The search descends into nested containers and takes the first match; an unknown name
        ' throws on the index, and a control of another type throws on the cast.
        Return CType(form.Controls.Find(name, True)(0), T)
    End Function

    Private Function Grid() As DataGridView
        Return Find(Of DataGridView)("arrays")
    End Function

    Private Function Texts(items As IEnumerable) As String()
        ' The Text lookup is late-bound, so it works on any item with a Text property, including
        ' menu separators, whose text is empty.
        Return items.Cast(Of Object).Select(Function(item) CStr(item.Text)).ToArray()
    End Function

    Private Sub Create(name As String, size As Integer, Optional language As String = "C#", Optional arrayType As String = "string")
        Find(Of TextBox)("an").Text = name
        Find(Of ComboBox)("lan").Text = language
        Find(Of ComboBox)("type").Text = arrayType
        Find(Of NumericUpDown)("number").Value = size
        ' A size of 0 adds no columns, as the first test checks before adding real ones.
        Find(Of Button)("button1").PerformClick()
    End Sub

    Private Function Generate(ParamArray values As String()) As String
        ' The values fill the new row's cells in column order; any column without a value is left
        ' empty.
        Grid().Rows.Add(values)
        Find(Of Button)("button2").PerformClick()
        Return Find(Of RichTextBox)("code").Text
    End Function

    <Fact>
    Public Sub CreateArrayAddsColumnsAndGoToItemsAfterExistingOnes()
        Create("t", 0)
        Assert.Empty(Grid().Columns)
        Create("t", 2)
        Create("u", 1)
        Assert.Equal({"t[0]", "t[1]", "u[0]"}, Grid().Columns.Cast(Of DataGridViewColumn).Select(Function(c) c.HeaderText))
        ' The menu starts with two fixed items, Delete all and an empty-text separator, then one
        ' Go to item per column in creation order.
        Assert.Equal({"Delete all", "", "Go to t[0]", "Go to t[1]", "Go to u[0]"}, Texts(Grid().ContextMenuStrip.Items))
        Assert.NotNull(Grid().ContextMenuStrip.Items(4).Image)
    End Sub

    <Theory>
    <InlineData("C#", "string", "a", "b", "string[] letters = { ""a"",""b""};")>
    <InlineData("C#", "integer", "1", "2", "int[] letters = { 1,2};")>
    <InlineData("C#", "long", "1", "2", "long[] letters = { 1,2};")>
    <InlineData("C#", "short", "1", "2", "short[] letters = { 1,2};")>
    <InlineData("C#", "double", "1.5", "2", "double[] letters = { 1.5,2};")>
    <InlineData("C#", "char", "a", "b", "char[]letters = { 'a','b'};")>
    <InlineData("VB.net", "string", "a", "b", "dim letters as string() = {""a"",""b""}")>
    <InlineData("VB.net", "long", "1", "2", "dim letters as long() = {1,2}")>
    <InlineData("VB.net", "char", "a", "b", "dim letters as char() = {""a""c,""b""c}")>
    Public Sub GenerateCodeWritesTheDeclaration(language As String, arrayType As String, first As String, second As String, expected As String)
        ' The expected strings must match exactly, spacing included; for example, the C# char form
        ' has no space after the brackets.
        Create("letters", 2, language, arrayType)
        Assert.Equal(expected, Generate(first, second))
    End Sub

    <Fact>
    Public Sub GenerateCodeWithAnEmptyCellShowsAnErrorAndClearsTheCode()
        Create("t", 2)
        Find(Of RichTextBox)("code").Text = "old"
        Dim boxes As New List(Of Form)
        ' The error dialog blocks inside the button click, but its message loop still runs this
        ' timer, which closes every form other than the generator and records each one.
        Dim closer As New Timer With {.Interval = 100, .Enabled = True}
        AddHandler closer.Tick, Sub()
                                    For Each box As Form In Application.OpenForms.Cast(Of Form).Where(Function(f) f IsNot form).ToList()
                                        boxes.Add(box)
                                        box.Close()
                                    Next
                                End Sub
        ' Only one value is given for two columns, so the second cell stays empty.
        Assert.Equal("", Generate("a"))
        closer.Dispose()
        Assert.Single(boxes)
    End Sub

    <Fact>
    Public Sub GoToMakesThatColumnsCellCurrent()
        Create("t", 3)
        Grid().Rows.Add()
        ' A user's click raises the menu's ItemClicked, which PerformClick does not under Mono.
        Dim cm = Grid().ContextMenuStrip
        ' Items(4) is Go to t[2], the third column, so the current cell moves to column index 2.
        GetType(ToolStrip).GetMethod("OnItemClicked", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(cm, {New ToolStripItemClickedEventArgs(cm.Items(4))})
        Assert.Equal(2, Grid().CurrentCell.ColumnIndex)
    End Sub

    <Fact>
    Public Sub DeleteAllRemovesColumnsAndGoToItems()
        Create("t", 2)
        Grid().ContextMenuStrip.Items("DeleteAllToolStripMenuItem").PerformClick()
        Assert.Empty(Grid().Columns)
        Assert.Equal({"Delete all", ""}, Texts(Grid().ContextMenuStrip.Items))
    End Sub

    <Fact>
    Public Sub CopyCopiesTheSelectedCode()
        Dim code = Find(Of RichTextBox)("code")
        code.Text = "int[] t"
        ' The selection covers characters 0 to 2, which is "int".
        code.Select(0, 3)
        code.ContextMenuStrip.Items("copyToolStripMenuItem").PerformClick()
        Assert.Equal("int", Clipboard.GetText())
    End Sub

    <Fact>
    Public Sub FileExitClosesTheWindow()
        Dim file = CType(Find(Of MenuStrip)("menuStrip1").Items("fileToolStripMenuItem"), ToolStripMenuItem)
        file.DropDownItems("exitToolStripMenuItem").PerformClick()
        ' Closing a shown modeless form disposes it, so the later Dispose call finds it already
        ' disposed.
        Assert.True(form.IsDisposed)
    End Sub
End Class
