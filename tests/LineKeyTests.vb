''' <summary>
''' Checks how choosing a function for a line key fills that line's number and name. On an empty
''' line the value is written without a message box. Over an existing number one box asks first: Yes
''' applies the function, and No restores the previous choice and number.
''' </summary>
Public Class LineKeyTests

    <Fact>
    Public Sub EachLineFunctionFillsAnEmptyLineWithoutAsking()
        Using form As Settings = Open(Nothing)
            form.PhoneNumberTextBox.Text = "305"
            Dim asked As List(Of String) = Answer(
                Sub()
                    form.LineFuncComboBox1.SelectedIndex = 1
                    form.LineFuncComboBox2.SelectedIndex = 2
                    form.LineFuncComboBox3.SelectedIndex = 3
                    form.LineFuncComboBox4.SelectedIndex = 5
                End Sub, DialogResult.No)

            Assert.Empty(asked)
            ' Function 1 writes *2191 followed by the phone number, 2 writes *21, 3 writes the
            ' phone number alone, and 5 clears the number and sets the name from a resource.
            Assert.Equal("*2191305", form.LineTextBox1.Text)
            Assert.Equal("*21", form.LineTextBox2.Text)
            Assert.Equal("305", form.LineTextBox3.Text)
            Assert.Equal("", form.LineTextBox4.Text)
            Assert.Equal(Global.FenveVex.My.Resources.ID_LINE_FUNC_10, form.LineNameTextBox4.Text)
        End Using
    End Sub

    <Theory>
    <InlineData(DialogResult.Yes, 5, 5, "", True)>
    <InlineData(DialogResult.No, 5, 0, "0399", False)>
    <InlineData(DialogResult.Yes, 3, 3, "301", False)>
    <InlineData(DialogResult.No, 3, 0, "0399", False)>
    Public Sub OverAnotherNumberItAsksFirst(ByVal reply As DialogResult, ByVal chosen As Integer, ByVal shown As Integer, ByVal number As String, ByVal named As Boolean)
        Using form As Settings = Open(Nothing)
            form.LineTextBox6.Text = "0399"
            Dim asked As List(Of String) = Answer(Sub() form.LineFuncComboBox6.SelectedIndex = chosen, reply)

            Assert.Single(asked)
            Assert.Equal(shown, form.LineFuncComboBox6.SelectedIndex)
            ' Yes with function 3 writes 301, the default phone number, over 0399; No keeps 0399.
            Assert.Equal(number, form.LineTextBox6.Text)
            Assert.Equal(If(named, Global.FenveVex.My.Resources.ID_LINE_FUNC_10, ""), form.LineNameTextBox6.Text)
            ' After a "No" the same function may be chosen again, and it asks again.
            If reply = DialogResult.No Then
                Assert.Single(Answer(Sub() form.LineFuncComboBox6.SelectedIndex = chosen, DialogResult.No))
                ' Choosing again after No changes the index from 0 once more, which is why the box
                ' appears again.
                Assert.Equal(0, form.LineFuncComboBox6.SelectedIndex)
            End If
        End Using
    End Sub

End Class
