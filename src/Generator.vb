' Turns a one-row grid of values into an array declaration written as VB.net or C# source text.
' The first button builds one grid column per element and a matching jump entry in the context
' menu. The user fills the row, and the second button reads row 0 cell by cell and writes the
' declaration into the code box. Grid columns and the menu entries after ToolStripSeparator3 are
' kept in step, so the jump handler can turn a menu position into a column index, and Delete All
' clears both. The export items save the code box to a text file.
Imports System.IO

Public Class Generator

    Private Property arrayName As String
    Private Property arrayType As String
    Private Property arraySize As Decimal
    Private array As New TextBox()
    Private Property language As String
    ''' <summary>
    ''' Holds a single double-quote character, used to wrap string and VB.net char elements.
    ''' </summary>
    Private quote As String = """"

    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Reads the settings, then appends one column and one context-menu entry per element. With a
    ''' size of 0 the loop runs from 0 to -1 and adds nothing. Clicking again appends more columns
    ''' whose indices restart at 0, so Delete All is needed first to start over.
    ''' </summary>
    Private Sub button1_Click(ByVal sender As Object, ByVal e As EventArgs) Handles button1.Click
        arrayName = an.Text
        arraySize = number.Value
        arrayType = [type].Text
        language = lan.Text
        For i As Integer = 0 To Convert.ToInt32(arraySize - 1)
            arrays.Columns.Add(i.ToString(), arrayName & "[" & i.ToString() & "]")

            ' Entries are added in the same order as the columns, which cm_ItemClicked relies on
            ' to map an entry back to its column.
            cm.Items.Add("Go to " & arrayName & "[" & i.ToString() & "]", My.Resources.table_go)
        Next
    End Sub

    ''' <summary>
    ''' Only row 0 is read. Every branch builds the text the same way: a header, then each cell
    ''' followed by a comma, then the closing brace, and finally the trailing comma is stripped by
    ''' replacing ",}". An empty cell holds Nothing, so ToString throws and the Catch below handles
    ''' it. A language or type with no matching branch leaves the code box unchanged.
    ''' </summary>
    Private Sub button2_Click(ByVal sender As Object, ByVal e As EventArgs) Handles button2.Click
        arrayName = an.Text
        arraySize = number.Value
        arrayType = [type].Text
        language = lan.Text
        Try
            If language = "VB.net" Then
                If arrayType = "string" Then
                    code.Text = "dim " & arrayName & " as string() = {"
                    For i As Integer = 0 To arrays.Columns.Count - 1

                        code.AppendText(quote & arrays.Rows(0).Cells(i).Value.ToString() & quote & ",")

                    Next i
                    code.AppendText("}")

                    ' For array a with cells x and y, the text {"x","y",} becomes {"x","y"}.
                    code.Text = code.Text.Replace(",}", "}")

                End If

                If arrayType = "integer" OrElse arrayType = "long" OrElse arrayType = "short" OrElse arrayType = "double" Then
                    code.Text = "dim " & arrayName & " as " & arrayType & "() = {"
                    For i As Integer = 0 To arrays.Columns.Count - 1

                        code.AppendText(arrays.Rows(0).Cells(i).Value.ToString() & ",")

                    Next i
                    code.AppendText("}")
                    code.Text = code.Text.Replace(",}", "}")

                End If
                If arrayType = "char" Then
                    code.Text = "dim " & arrayName & " as char() = {"
                    For i As Integer = 0 To arrays.Columns.Count - 1

                        ' The c suffix makes each quoted value a VB Char literal, such as "x"c.
                        code.AppendText(quote & arrays.Rows(0).Cells(i).Value.ToString() & quote & "c,")

                    Next i
                    code.AppendText("}")
                    code.Text = code.Text.Replace(",}", "}")

                End If
            End If
            If language = "C#" Then


                If arrayType = "string" Then
                    code.Text = "string[] " & arrayName & " = { "

                    For i As Integer = 0 To arrays.Columns.Count - 1
                        code.AppendText(quote & arrays.Rows(0).Cells(i).Value.ToString() & quote & ",")
                    Next i

                    code.AppendText("};")

                    code.Text = code.Text.Replace(",}", "}")

                End If
                If arrayType = "integer" Then
                    code.Text = "int[] " & arrayName & " = { "

                    For i As Integer = 0 To arrays.Columns.Count - 1
                        code.AppendText(arrays.Rows(0).Cells(i).Value.ToString() & ",")
                    Next i

                    ' The C# forms end with "};", which still contains ",}", so the same Replace
                    ' strips the trailing comma: int[] a = { 1,2,}; becomes int[] a = { 1,2};.
                    code.AppendText("};")

                    code.Text = code.Text.Replace(",}", "}")

                End If
                If arrayType = "long" Then
                    code.Text = "long[] " & arrayName & " = { "

                    For i As Integer = 0 To arrays.Columns.Count - 1
                        code.AppendText(arrays.Rows(0).Cells(i).Value.ToString() & ",")
                    Next i

                    code.AppendText("};")

                    code.Text = code.Text.Replace(",}", "}")

                End If
                If arrayType = "short" Then
                    code.Text = "short[] " & arrayName & " = { "

                    For i As Integer = 0 To arrays.Columns.Count - 1
                        code.AppendText(arrays.Rows(0).Cells(i).Value.ToString() & ",")
                    Next i

                    code.AppendText("};")

                    code.Text = code.Text.Replace(",}", "}")

                End If
                If arrayType = "double" Then
                    code.Text = "double[] " & arrayName & " = { "

                    For i As Integer = 0 To arrays.Columns.Count - 1
                        code.AppendText(arrays.Rows(0).Cells(i).Value.ToString() & ",")
                    Next i

                    code.AppendText("};")

                    code.Text = code.Text.Replace(",}", "}")

                End If
                If arrayType = "char" Then
                    code.Text = "char[]" & arrayName & " = { "

                    For i As Integer = 0 To arrays.Columns.Count - 1
                        ' C# char literals take single quotes instead of the quote field.
                        code.AppendText("'" & arrays.Rows(0).Cells(i).Value.ToString() & "',")
                    Next i

                    code.AppendText("};")

                    code.Text = code.Text.Replace(",}", "}")

                End If

            End If
        Catch ex As Exception
            ' Any exception raised during generation lands here, not only an empty cell, and the
            ' partial output is discarded.
            MessageBox.Show("Error , fill the cell")
            code.Text = ""
        End Try

    End Sub

    Private Sub cm_ItemClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.ToolStripItemClickedEventArgs) Handles cm.ItemClicked
        ' Entries after ToolStripSeparator3 match the columns one to one, so the offset past the
        ' separator is the column index. For example, a separator at index 3 and a clicked entry
        ' at index 5 give column 1. The separator itself and the entries before it give a negative
        ' i, which the range check ignores.
        Dim i As Integer = cm.Items.IndexOf(e.ClickedItem) - cm.Items.IndexOf(ToolStripSeparator3) - 1
        If i >= 0 AndAlso i < arrays.Columns.Count AndAlso arrays.Rows.Count > 0 Then
            arrays.CurrentCell = arrays.Rows(0).Cells(i)
        End If
    End Sub

    Private Sub exportCodeToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles exportCodeToolStripMenuItem.Click
        Dim saveFileDialog1 As New SaveFileDialog()
        saveFileDialog1.Filter = "Text file (*.txt)|*.txt"
        If DialogResult.OK = saveFileDialog1.ShowDialog() Then
            ' WriteAllText overwrites an existing file, and a cancelled dialog writes nothing.
            File.WriteAllText(saveFileDialog1.FileName, code.Text)
        End If
    End Sub

    Private Sub exportToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles exportToolStripMenuItem.Click
        Dim saveFileDialog1 As New SaveFileDialog()
        saveFileDialog1.Filter = "Text file (*.txt)|*.txt"
        If DialogResult.OK = saveFileDialog1.ShowDialog() Then
            ' Does the same as the code export item and writes the generated text.
            File.WriteAllText(saveFileDialog1.FileName, code.Text)
        End If
    End Sub

    Private Sub copyToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles copyToolStripMenuItem.Click
        ' Copies only the current selection in the code box to the clipboard.
        code.Copy()
    End Sub

    Private Sub exitToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles exitToolStripMenuItem.Click
        Close()
    End Sub

    Private Sub AboutToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles AboutToolStripMenuItem.Click
        MessageBox.Show("Tool Created by Jordan Reyes" & Environment.NewLine & "url : http://www.tools.example/arrays-generator", "About", MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Sub

    Private Sub DeleteAllToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles DeleteAllToolStripMenuItem.Click
        arrays.Columns.Clear()
        ' Removes entries from the end until only the items up to and including
        ' ToolStripSeparator3 remain, which keeps the menu in step with the now empty grid.
        While cm.Items.Count > cm.Items.IndexOf(ToolStripSeparator3) + 1
            cm.Items.RemoveAt(cm.Items.Count - 1)
        End While
    End Sub
End Class
