''' <summary>
''' Builds an HTML META tag from a name and up to twenty-four keywords typed into the form's text
''' boxes, and shows it in a read-only output box. Button1_Click checks the name and the first
''' keyword, then walks tb1 through tb12 in order. Once all twelve are filled it hands off to nex,
''' which walks tb1a through tb12a the same way. Both methods write every quote position as a ''
''' pair and then swap each pair for l1.Text before setting tboutput. clear runs on load and from
''' Button2; it empties every box and sets its Multiline and ReadOnly properties again.
''' </summary>
Public Class Form1
    ''' <summary>
    ''' Resets the form to its starting state. tboutput becomes a multi-line read-only area for the
    ''' generated tag, and tbinput and all twenty-four keyword boxes become single-line editable
    ''' fields. Because the properties are set on every call, any change made to them at run time is
    ''' also undone.
    ''' </summary>
    Private Sub clear()
        ' Assigning Nothing to Text leaves the box reading as an empty string, which is the state
        ' the Nothing checks in Button1_Click and nex look for.
        tboutput.Text = Nothing
        tboutput.Multiline = True
        tboutput.ReadOnly = True
        ' tbinput holds the value for the name attribute, and Button1_Click builds nothing while
        ' it is empty.
        tbinput.Text = Nothing
        tbinput.Multiline = False
        tbinput.ReadOnly = False
        tb1.Text = Nothing
        tb1.Multiline = False
        tb1.ReadOnly = False
        tb2.Text = Nothing
        tb2.Multiline = False
        tb2.ReadOnly = False
        tb3.Text = Nothing
        tb3.Multiline = False
        tb3.ReadOnly = False
        tb4.Text = Nothing
        tb4.Multiline = False
        tb4.ReadOnly = False
        tb5.Text = Nothing
        tb5.Multiline = False
        tb5.ReadOnly = False
        tb6.Text = Nothing
        tb6.Multiline = False
        tb6.ReadOnly = False
        tb7.Text = Nothing
        tb7.Multiline = False
        tb7.ReadOnly = False
        tb8.Text = Nothing
        tb8.Multiline = False
        tb8.ReadOnly = False
        tb9.Text = Nothing
        tb9.Multiline = False
        tb9.ReadOnly = False
        tb10.Text = Nothing
        tb10.Multiline = False
        tb10.ReadOnly = False
        tb11.Text = Nothing
        tb11.Multiline = False
        tb11.ReadOnly = False
        tb12.Text = Nothing
        tb12.Multiline = False
        tb12.ReadOnly = False
        ' The second column, tb1a to tb12a, is read only by nex, which runs after all twelve
        ' first-column boxes are filled.
        tb1a.Text = Nothing
        tb1a.Multiline = False
        tb1a.ReadOnly = False
        tb2a.Text = Nothing
        tb2a.Multiline = False
        tb2a.ReadOnly = False
        tb3a.Text = Nothing
        tb3a.Multiline = False
        tb3a.ReadOnly = False
        tb4a.Text = Nothing
        tb4a.Multiline = False
        tb4a.ReadOnly = False
        tb5a.Text = Nothing
        tb5a.Multiline = False
        tb5a.ReadOnly = False
        tb6a.Text = Nothing
        tb6a.Multiline = False
        tb6a.ReadOnly = False
        tb7a.Text = Nothing
        tb7a.Multiline = False
        tb7a.ReadOnly = False
        tb8a.Text = Nothing
        tb8a.Multiline = False
        tb8a.ReadOnly = False
        tb9a.Text = Nothing
        tb9a.Multiline = False
        tb9a.ReadOnly = False
        tb10a.Text = Nothing
        tb10a.Multiline = False
        tb10a.ReadOnly = False
        tb11a.Text = Nothing
        tb11a.Multiline = False
        tb11a.ReadOnly = False
        tb12a.Text = Nothing
        tb12a.Multiline = False
        tb12a.ReadOnly = False
    End Sub

    ''' <summary>
    ''' Runs clear before the form is shown, so the property values set in clear replace whatever
    ''' the form started with.
    ''' </summary>
    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        clear()
    End Sub

    ''' <summary>
    ''' Lets the user start over, discarding the generated tag in tboutput along with every input.
    ''' </summary>
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        clear()
    End Sub

    ''' <summary>
    ''' Generates the tag from the first column. Each nested level tests the next keyword box, and
    ''' the first empty one ends the list. The keywords before it are joined with commas, and later
    ''' boxes are ignored even if they hold text. For example, with tb1 = "a", tb2 = "b", tb3 empty
    ''' and tb4 = "d", the content becomes "a,b" and "d" is dropped.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' In VB, comparing a string to Nothing with = treats Nothing as an empty string, so this
        ' is true for an empty box. A box holding only spaces still passes as a name or keyword.
        If tbinput.Text = Nothing Then
            MsgBox("you must type in the meta tag name")
        Else
            ' Without a first keyword no tag is produced, and tboutput keeps whatever text it
            ' already had.
            If tb1.Text = Nothing Then
                MsgBox("must at lest type one keyword in")
            Else
                If tb2.Text = Nothing Then
                    ' tb2 is empty here, so appending tb2.Text adds nothing and the content is tb1
                    ' alone. Every quote position is written as '' and replaced on the next line.
                    Dim tag = "<META name=''" + tbinput.Text + "'' content=''" + tb1.Text + tb2.Text + "''>"
                    ' Replace starts at character 1, and a count of -1 replaces every occurrence,
                    ' with binary compare matching exactly. The whole built string is scanned, so
                    ' any '' the user typed into the name or a keyword is replaced as well. For
                    ' example, name "kw" and keyword "a" give <META name=''kw'' content=''a''>,
                    ' whose four '' pairs each become l1.Text.
                    tboutput.Text = Replace(tag, "''", l1.Text, 1, -1, Microsoft.VisualBasic.CompareMethod.Binary)
                Else
                    ' Each deeper level repeats the same pattern with one more comma-separated
                    ' keyword. Commas or other characters inside a keyword are kept exactly as
                    ' typed.
                    If tb3.Text = Nothing Then
                        Dim tag = "<META name=''" + tbinput.Text + "'' content=''" + tb1.Text + "," + tb2.Text + "''>"
                        tboutput.Text = Replace(tag, "''", l1.Text, 1, -1, Microsoft.VisualBasic.CompareMethod.Binary)
                    Else
                        If tb4.Text = Nothing Then
                            Dim tag = "<META name=''" + tbinput.Text + "'' content=''" + tb1.Text + "," + tb2.Text + "," + tb3.Text + "''>"
                            tboutput.Text = Replace(tag, "''", l1.Text, 1, -1, Microsoft.VisualBasic.CompareMethod.Binary)
                        Else
                            If tb5.Text = Nothing Then
                                Dim tag = "<META name=''" + tbinput.Text + "'' content=''" + tb1.Text + "," + tb2.Text + "," + tb3.Text + "," + tb4.Text + "''>"
                                tboutput.Text = Replace(tag, "''", l1.Text, 1, -1, Microsoft.VisualBasic.CompareMethod.Binary)
                            Else
                                If tb6.Text = Nothing Then
                                    Dim tag = "<META name=''" + tbinput.Text + "'' content=''" + tb1.Text + "," + tb2.Text + "," + tb3.Text + "," + tb4.Text + "," + tb5.Text + "''>"
                                    tboutput.Text = Replace(tag, "''", l1.Text, 1, -1, Microsoft.VisualBasic.CompareMethod.Binary)
                                Else
                                    If tb7.Text = Nothing Then
                                        Dim tag = "<META name=''" + tbinput.Text + "'' content=''" + tb1.Text + "," + tb2.Text + "," + tb3.Text + "," + tb4.Text + "," + tb5.Text + "," + tb6.Text + "''>"
                                        tboutput.Text = Replace(tag, "''", l1.Text, 1, -1, Microsoft.VisualBasic.CompareMethod.Binary)
                                    Else
                                        If tb8.Text = Nothing Then
                                            Dim tag = "<META name=''" + tbinput.Text + "'' content=''" + tb1.Text + "," + tb2.Text + "," + tb3.Text + "," + tb4.Text + "," + tb5.Text + "," + tb6.Text + "," + tb7.Text + "''>"
                                            tboutput.Text = Replace(tag, "''", l1.Text, 1, -1, Microsoft.VisualBasic.CompareMethod.Binary)
                                        Else
                                            If tb9.Text = Nothing Then
                                                Dim tag = "<META name=''" + tbinput.Text + "'' content=''" + tb1.Text + "," + tb2.Text + "," + tb3.Text + "," + tb4.Text + "," + tb5.Text + "," + tb6.Text + "," + tb7.Text + "," + tb8.Text + "''>"
                                                tboutput.Text = Replace(tag, "''", l1.Text, 1, -1, Microsoft.VisualBasic.CompareMethod.Binary)
                                            Else
                                                If tb10.Text = Nothing Then
                                                    Dim tag = "<META name=''" + tbinput.Text + "'' content=''" + tb1.Text + "," + tb2.Text + "," + tb3.Text + "," + tb4.Text + "," + tb5.Text + "," + tb6.Text + "," + tb7.Text + "," + tb8.Text + "," + tb9.Text + "''>"
                                                    tboutput.Text = Replace(tag, "''", l1.Text, 1, -1, Microsoft.VisualBasic.CompareMethod.Binary)
                                                Else
                                                    If tb11.Text = Nothing Then
                                                        Dim tag = "<META name=''" + tbinput.Text + "'' content=''" + tb1.Text + "," + tb2.Text + "," + tb3.Text + "," + tb4.Text + "," + tb5.Text + "," + tb6.Text + "," + tb7.Text + "," + tb8.Text + "," + tb9.Text + "," + tb10.Text + "''>"
                                                        tboutput.Text = Replace(tag, "''", l1.Text, 1, -1, Microsoft.VisualBasic.CompareMethod.Binary)
                                                    Else
                                                        If tb12.Text = Nothing Then
                                                            Dim tag = "<META name=''" + tbinput.Text + "'' content=''" + tb1.Text + "," + tb2.Text + "," + tb3.Text + "," + tb4.Text + "," + tb5.Text + "," + tb6.Text + "," + tb7.Text + "," + tb8.Text + "," + tb9.Text + "," + tb10.Text + "," + tb11.Text + "''>"
                                                            tboutput.Text = Replace(tag, "''", l1.Text, 1, -1, Microsoft.VisualBasic.CompareMethod.Binary)
                                                        Else
                                                            ' Reached only when all twelve first-column boxes
                                                            ' have text, and nex builds the tag from that point.
                                                            nex()
                                                        End If
                                                    End If
                                                End If
                                            End If
                                        End If
                                    End If
                                End If
                            End If
                        End If
                    End If
                End If
            End If
        End If
    End Sub
    ''' <summary>
    ''' Builds the tag once the first column is full, applying the same first-empty-box rule to tb1a
    ''' through tb12a. It reads tbinput and tb1 to tb12 again rather than taking them as arguments.
    ''' It is called only from Button1_Click, after the name and all twelve first-column keywords
    ''' have been checked.
    ''' </summary>
    Private Sub nex()
        ' Holds all twelve first-column keywords with a comma after each one, including the last,
        ' so a second-column keyword can be appended directly. For example, k1 to k12 give
        ' "k1,k2,...,k12,".
        Dim firstColumn = tb1.Text + "," + tb2.Text + "," + tb3.Text + "," + tb4.Text + "," + tb5.Text + "," + tb6.Text + "," + tb7.Text + "," + tb8.Text + "," + tb9.Text + "," + tb10.Text + "," + tb11.Text + "," + tb12.Text + ","
        ' An empty tb1a ends the list here, just as an empty tb2 does in Button1_Click, so any
        ' later second-column boxes are ignored.
        If tb1a.Text = Nothing Then
            ' With no second-column words, firstColumn is not used, so the content has no
            ' trailing comma.
            Dim tag = "<META name=''" + tbinput.Text + "'' content=''" + tb1.Text + "," + tb2.Text + "," + tb3.Text + "," + tb4.Text + "," + tb5.Text + "," + tb6.Text + "," + tb7.Text + "," + tb8.Text + "," + tb9.Text + "," + tb10.Text + "," + tb11.Text + "," + tb12.Text + "''>"
            tboutput.Text = Replace(tag, "''", l1.Text, 1, -1, Microsoft.VisualBasic.CompareMethod.Binary)
        Else
            ' When tb2a is empty, the content is the first column followed by tb1a alone, for
            ' example "k1,...,k12,x" when tb1a = "x".
            If tb2a.Text = Nothing Then
                Dim tag = "<META name=''" + tbinput.Text + "'' content=''" + firstColumn + tb1a.Text + "''>"
                tboutput.Text = Replace(tag, "''", l1.Text, 1, -1, Microsoft.VisualBasic.CompareMethod.Binary)
            Else
                If tb3a.Text = Nothing Then
                    Dim tag = "<META name=''" + tbinput.Text + "'' content=''" + firstColumn + tb1a.Text + "," + tb2a.Text + "''>"
                    tboutput.Text = Replace(tag, "''", l1.Text, 1, -1, Microsoft.VisualBasic.CompareMethod.Binary)
                Else
                    If tb4a.Text = Nothing Then
                        Dim tag = "<META name=''" + tbinput.Text + "'' content=''" + firstColumn + tb1a.Text + "," + tb2a.Text + "," + tb3a.Text + "''>"
                        tboutput.Text = Replace(tag, "''", l1.Text, 1, -1, Microsoft.VisualBasic.CompareMethod.Binary)
                    Else
                        If tb5a.Text = Nothing Then
                            Dim tag = "<META name=''" + tbinput.Text + "'' content=''" + firstColumn + tb1a.Text + "," + tb2a.Text + "," + tb3a.Text + "," + tb4a.Text + "''>"
                            tboutput.Text = Replace(tag, "''", l1.Text, 1, -1, Microsoft.VisualBasic.CompareMethod.Binary)
                        Else
                            If tb6a.Text = Nothing Then
                                Dim tag = "<META name=''" + tbinput.Text + "'' content=''" + firstColumn + tb1a.Text + "," + tb2a.Text + "," + tb3a.Text + "," + tb4a.Text + "," + tb5a.Text + "''>"
                                tboutput.Text = Replace(tag, "''", l1.Text, 1, -1, Microsoft.VisualBasic.CompareMethod.Binary)
                            Else
                                If tb7a.Text = Nothing Then
                                    Dim tag = "<META name=''" + tbinput.Text + "'' content=''" + firstColumn + tb1a.Text + "," + tb2a.Text + "," + tb3a.Text + "," + tb4a.Text + "," + tb5a.Text + "," + tb6a.Text + "''>"
                                    tboutput.Text = Replace(tag, "''", l1.Text, 1, -1, Microsoft.VisualBasic.CompareMethod.Binary)
                                Else
                                    If tb8a.Text = Nothing Then
                                        Dim tag = "<META name=''" + tbinput.Text + "'' content=''" + firstColumn + tb1a.Text + "," + tb2a.Text + "," + tb3a.Text + "," + tb4a.Text + "," + tb5a.Text + "," + tb6a.Text + "," + tb7a.Text + "''>"
                                        tboutput.Text = Replace(tag, "''", l1.Text, 1, -1, Microsoft.VisualBasic.CompareMethod.Binary)
                                    Else
                                        If tb9a.Text = Nothing Then
                                            Dim tag = "<META name=''" + tbinput.Text + "'' content=''" + firstColumn + tb1a.Text + "," + tb2a.Text + "," + tb3a.Text + "," + tb4a.Text + "," + tb5a.Text + "," + tb6a.Text + "," + tb7a.Text + "," + tb8a.Text + "''>"
                                            tboutput.Text = Replace(tag, "''", l1.Text, 1, -1, Microsoft.VisualBasic.CompareMethod.Binary)
                                        Else
                                            If tb10a.Text = Nothing Then
                                                Dim tag = "<META name=''" + tbinput.Text + "'' content=''" + firstColumn + tb1a.Text + "," + tb2a.Text + "," + tb3a.Text + "," + tb4a.Text + "," + tb5a.Text + "," + tb6a.Text + "," + tb7a.Text + "," + tb8a.Text + "," + tb9a.Text + "''>"
                                                tboutput.Text = Replace(tag, "''", l1.Text, 1, -1, Microsoft.VisualBasic.CompareMethod.Binary)
                                            Else
                                                If tb11a.Text = Nothing Then
                                                    Dim tag = "<META name=''" + tbinput.Text + "'' content=''" + firstColumn + tb1a.Text + "," + tb2a.Text + "," + tb3a.Text + "," + tb4a.Text + "," + tb5a.Text + "," + tb6a.Text + "," + tb7a.Text + "," + tb8a.Text + "," + tb9a.Text + "," + tb10a.Text + "''>"
                                                    tboutput.Text = Replace(tag, "''", l1.Text, 1, -1, Microsoft.VisualBasic.CompareMethod.Binary)
                                                Else
                                                    ' tb12a is the final box, so when it has text all
                                                    ' twenty-four keywords are used and no further box
                                                    ' is checked.
                                                    If tb12a.Text = Nothing Then
                                                        Dim tag = "<META name=''" + tbinput.Text + "'' content=''" + firstColumn + tb1a.Text + "," + tb2a.Text + "," + tb3a.Text + "," + tb4a.Text + "," + tb5a.Text + "," + tb6a.Text + "," + tb7a.Text + "," + tb8a.Text + "," + tb9a.Text + "," + tb10a.Text + "," + tb11a.Text + "''>"
                                                        tboutput.Text = Replace(tag, "''", l1.Text, 1, -1, Microsoft.VisualBasic.CompareMethod.Binary)
                                                    Else
                                                        ' In the full case the content holds twelve plus
                                                        ' twelve keywords with twenty-three commas between
                                                        ' them. The result goes through the same ''
                                                        ' replacement as every other branch.
                                                        Dim tag = "<META name=''" + tbinput.Text + "'' content=''" + firstColumn + tb1a.Text + "," + tb2a.Text + "," + tb3a.Text + "," + tb4a.Text + "," + tb5a.Text + "," + tb6a.Text + "," + tb7a.Text + "," + tb8a.Text + "," + tb9a.Text + "," + tb10a.Text + "," + tb11a.Text + "," + tb12a.Text + "''>"
                                                        tboutput.Text = Replace(tag, "''", l1.Text, 1, -1, Microsoft.VisualBasic.CompareMethod.Binary)
                                                    End If
                                                End If
                                            End If
                                        End If
                                    End If
                                End If
                            End If
                        End If
                    End If
                End If
            End If
        End If
    End Sub

End Class
