Imports System.Reflection
Imports System.Text.RegularExpressions

Public Class ControlArrayTests
    ''' <summary>
    ''' Instance members of every access level, so reflection reaches the form's non-public fields
    ''' and the protected On... methods of Control.
    ''' </summary>
    Private Const All As BindingFlags = BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic

    ' Raises a mouse event on a control as a real press, move or release would.
    Private Sub Mouse(ByVal c As Control, ByVal what As String, ByVal b As MouseButtons, ByVal x As Integer, ByVal y As Integer)
        ' Control's protected OnMouseDown, OnMouseMove or OnMouseUp is invoked by name, so the
        ' control's own handlers run with one click, no wheel delta and x, y in the control's
        ' client coordinates.
        GetType(Control).GetMethod("OnMouse" & what, All).Invoke(c, {New MouseEventArgs(b, 1, x, y, 0)})
    End Sub

    ''' <summary>
    ''' Every array field of MainForm whose elements are Controls must have its expected size, hold
    ''' each control once across all arrays, and map each slot to the right control.
    ''' </summary>
    <Fact>
    Public Sub EveryControlArrayHoldsTheDesignerControlsOfItsEntries()
        Dim f As MainForm = Ui.StartProgram()
        Dim faults As New List(Of String)
        ' Faults are gathered rather than asserted one by one, so a single run reports every wrong
        ' array.
        Ui.Run(Sub()
                   ' Shared by all arrays, so a control placed in two different arrays is caught
                   ' as well as one placed twice in the same array.
                   Dim seen As New HashSet(Of Control)
                   For Each fi As FieldInfo In GetType(MainForm).GetFields(All)
                       ' Only arrays of Control or a derived type are checked; other fields are
                       ' skipped.
                       If Not fi.FieldType.IsArray OrElse Not GetType(Control).IsAssignableFrom(fi.FieldType.GetElementType()) Then Continue For
                       Dim arr As Array = CType(fi.GetValue(f), Array)
                       ' Entries 1..6; the countdown has four, the extra stage nine thumbnails, the
                       ' life icons nine per row; 2-D arrays hold three per entry.
                       Dim expected As Integer() = If(fi.Name.StartsWith("CountDown"), {4}, If(fi.Name = "ThumbnailPic" OrElse fi.Name = "MC_LifePic", {9},
                                                   If(fi.Name = "LifePic", {6, 9}, If(arr IsNot Nothing AndAlso arr.Rank = 2, {6, 3}, {6}))))
                       ' Each dimension's length must equal expected in order: a 2-D array of 6
                       ' entries by 3 gives {6, 3}. A field that is still Nothing also counts as
                       ' the wrong size.
                       If arr Is Nothing OrElse Not Enumerable.Range(0, arr.Rank).Select(Function(d) arr.GetLength(d)).SequenceEqual(expected) Then
                           faults.Add(fi.Name & ": wrong size") : Continue For
                       End If
                       For n As Integer = 0 To arr.Length - 1
                           ' The flat counter becomes (row, column) for 2-D arrays: with 3 per
                           ' entry, n = 7 gives (2, 1); for LifePic, with 9 per row, n = 10 gives
                           ' (1, 1).
                           Dim idx As Integer() = If(arr.Rank = 1, {n}, {n \ expected(1), n Mod expected(1)})
                           Dim c As Control = CType(arr.GetValue(idx), Control)
                           Dim at As String = fi.Name & "(" & String.Join(",", idx) & ")"
                           ' HashSet.Add returns False for a control already seen, which marks it
                           ' as used twice.
                           If c Is Nothing OrElse Not seen.Add(c) Then faults.Add(at & ": missing or used twice") : Continue For
                           If fi.Name = "LifePic" OrElse fi.Name = "MC_LifePic" Then
                               ' No designer controls: made by MakePictureBox, Tag = index.
                               If CStr(c.Tag) <> String.Join("_", idx) Then faults.Add(at & ": Tag " & CStr(c.Tag))
                           Else
                               ' The designer's own control, whose name numbers the entry (and slot) from 1.
                               Dim p As PropertyInfo = GetType(MainForm).GetProperty(c.Name, All)
                               Dim numbers = Regex.Matches(c.Name, "\d+").Cast(Of Match)().Select(Function(m) CInt(m.Value) - 1)
                               ' The form must expose a member with the control's name that
                               ' returns this very control. The digit runs in the name, each less
                               ' one, must equal the index: a name with the numbers 3 and 2
                               ' belongs at (2,1).
                               If p Is Nothing OrElse p.GetValue(f) IsNot c OrElse Not numbers.SequenceEqual(idx) Then faults.Add(at & ": " & c.Name)
                           End If
                       Next
                   Next
               End Sub)
        ' An empty list means every array passed; otherwise the failure message lists each fault.
        Assert.Empty(faults)
    End Sub

    ''' <summary>
    ''' Pressing at (40,25) and moving to (10,5) shifts the start button by (-30,-20). The new point
    ''' must reach the control, the project setting and both numeric boxes.
    ''' </summary>
    <Fact>
    Public Sub DraggingTheStartButtonMovesItAndStoresItsPoint()
        Dim f As MainForm = Ui.StartProgram()
        Ui.Run(Sub()
                   Dim start As Point = f.StartBtnPic.Location
                   Mouse(f.StartBtnPic, "Down", MouseButtons.Left, 40, 25)
                   Mouse(f.StartBtnPic, "Move", MouseButtons.Left, 10, 5)
                   Mouse(f.StartBtnPic, "Up", MouseButtons.Left, 10, 5)
                   ' A move with no button pressed after the release must not drag the button any
                   ' further.
                   Mouse(f.StartBtnPic, "Move", MouseButtons.None, 50, 50)
                   Dim moved As Point = start - New Size(30, 20)
                   Assert.Equal(moved, f.StartBtnPic.Location)
                   Assert.Equal(moved, f.ps.StartBtn_Point)
                   Assert.Equal(moved.X, CInt(f.StartBtnLeftTxt.Value))
                   Assert.Equal(moved.Y, CInt(f.StartBtnTopTxt.Value))
               End Sub)
    End Sub

    ''' <summary>
    ''' Slot 2 of SelectBtnPic is the third character's button, and its numeric boxes and tab page
    ''' are the Char3 ones.
    ''' </summary>
    <Fact>
    Public Sub OnlyTheLeftButtonDragsASelectButtonAndItsOwnBoxesFollow()
        Dim f As MainForm = Ui.StartProgram()
        Ui.Run(Sub()
                   Dim pic As PictureBox = f.SelectBtnPic(2)
                   Dim start As Point = pic.Location
                   Dim others As Point() = {f.SelectBtnPic(1).Location, f.SelectBtnPic(3).Location}
                   ' A right-button press and move must leave the button where it was.
                   Mouse(pic, "Down", MouseButtons.Right, 5, 5)
                   Mouse(pic, "Move", MouseButtons.Right, 25, 25)
                   Assert.Equal(start, pic.Location)

                   Mouse(pic, "Down", MouseButtons.Left, 5, 5)
                   Mouse(pic, "Move", MouseButtons.Left, 15, 20)
                   Mouse(pic, "Up", MouseButtons.Left, 15, 20)
                   ' The left press at (5,5) and move to (15,20) give an offset of (10,15) from
                   ' the start.
                   Dim moved As Point = start + New Size(10, 15)
                   Assert.Equal(moved, pic.Location)
                   Assert.Equal(moved, f.ps.SelectBtn_Point(2))
                   Assert.Equal(moved.X, CInt(f.Char3SelectBtnLeftTxt.Value))
                   Assert.Equal(moved.Y, CInt(f.Char3SelectBtnTopTxt.Value))
                   ' Dragging also brings the dragged character's page forward in the
                   ' select-button tabs.
                   Assert.Same(f.Char3SelectBtnPage, f.SelectBtnTab.SelectedTab)
                   ' The neighbouring buttons in slots 1 and 3 keep their places.
                   Assert.Equal(others, {f.SelectBtnPic(1).Location, f.SelectBtnPic(3).Location})
               End Sub)
    End Sub
End Class
