''' <summary>
''' Checks the designed layout of every tab. Each placed control must have a size, lie within its
''' parent's display area and overlap none of its siblings.
''' </summary>
Public Class LayoutTests

    ''' <summary>
    ''' The controls that Settings.resx places: all but the split container's panels and the
    ''' parts of the address boxes, which their own designer places.
    ''' </summary>
    Private Shared Iterator Function Placed(ByVal parent As Control) As IEnumerable(Of Control)
        ' The box itself is still yielded by its parent's loop; only its parts are skipped.
        If TypeOf parent Is IPAddrBox Then
            Return
        End If
        For Each child As Control In parent.Controls
            ' Split panels are not yielded but are still walked, so their children count.
            If Not TypeOf child Is SplitterPanel Then
                Yield child
            End If
            For Each grandchild As Control In Placed(child)
                Yield grandchild
            Next
        Next
    End Function

    <Fact>
    Public Sub EveryControlHasASizeLiesInsideItsParentAndOverlapsNoSibling()
        Using form As Settings = Open(Nothing)
            For Each page As TabPage In form.SettingsTabControl.TabPages
                form.SettingsTabControl.SelectedTab = page
                ' Selecting each tab and pumping messages shows every page once before any bounds
                ' are read.
                Application.DoEvents()
            Next
            Dim controls As List(Of Control) = Placed(form).ToList()
            ' The count guards the walk: adding or removing a control, or changing what Placed
            ' skips, means this number must change.
            Assert.Equal(429, controls.Count)

            For Each control As Control In controls
                Dim area As Drawing.Rectangle = control.Parent.DisplayRectangle
                Assert.True(control.Width > 0 AndAlso control.Height > 0, control.Name & " has no size")
                Assert.True(area.Contains(control.Bounds), control.Name & " " & control.Bounds.ToString() & " lies outside " & area.ToString())
            Next

            For Each parent As Control In controls.Select(Function(control) control.Parent).Distinct()
                Dim siblings As Control() = parent.Controls.Cast(Of Control).ToArray()
                ' Tab pages fill the same area of their TabControl, so they are not compared with
                ' each other.
                If TypeOf parent Is TabControl Then
                    Continue For
                End If
                For i As Integer = 0 To siblings.Length - 1
                    For j As Integer = i + 1 To siblings.Length - 1
                        ' IntersectsWith is false for rectangles that only touch, so a control at
                        ' X 0 with width 10 and a sibling at X 10 both pass.
                        Assert.False(siblings(i).Bounds.IntersectsWith(siblings(j).Bounds), siblings(i).Name & " overlaps " & siblings(j).Name)
                    Next
                Next
            Next
        End Using
    End Sub

End Class
