' Lets a tester shuffle a 144-tile wall, paint it onto 144 labels, swap tiles by clicking pairs of
' labels, and then save the result. LoadWall_btn_Click fills TempWall from Shuffle and draws every
' tile. The shared label click handler records a new position in TextBox1, then an old position in
' TextBox2, and the second pick fires SwapTiles_btn, which exchanges the two entries in TempWall
' and redraws both labels. When drawing, position p in TempWall maps to Me.Controls(144 - p); when
' clicking, it maps to the label whose TabIndex is p - 1, so the control order and the tab indexes
' must agree. Saving assigns TempWall to SaveWall and closes the form, and closing records the
' testing checkbox in TestingFlag.
Imports System.ComponentModel

Partial Public Class TestWall_form
    Inherits System.Windows.Forms.Form

    'Check if the Tesitng Flag should be Set (Checked = True = Set the Flag)
    Private Sub TestWall_form_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.Closing
        ' Runs on every close, including the one from SaveWall_btn_Click, so TestingFlag follows
        ' the checkbox whether or not the wall was saved.
        If Testing_ckbx.Checked = True Then
            TestingFlag = True
        Else
            TestingFlag = False
        End If
    End Sub

    ''' <summary>
    ''' Builds a fresh shuffled wall and paints it, which discards any swaps made to the previous
    ''' TempWall.
    ''' </summary>
    Private Sub LoadWall_btn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LoadWall_btn.Click
        Dim TempGraphic As System.Drawing.Graphics
        Dim TempImage As System.Drawing.Image

        TempWall = Shuffle() 'Get the Shuffled Wall

        'Add the Tiles to the form for testing
        For i = 1 To 144
            ' TempWall is read from index 1 to 144, and index 0 is not used by this form.
            Dim TileNo As Integer = TempWall(i)
            ' Positions map to controls in reverse: i = 1 takes Me.Controls(143) and i = 144 takes
            ' Me.Controls(0), so the first 144 controls in the collection must be the tile labels
            ' or the cast to Label fails.
            Dim TempCounter As Label = CType(Me.Controls(144 - i), Label)

            'Get the Graphics for the Temp Counter
            TempGraphic = System.Drawing.Graphics.FromHwnd(TempCounter.Handle)
            ' GetTileImageIndex turns the tile number into an index in the TileImages list, and
            ' the image is then scaled to 25 by 40 pixels at the label's top left corner.
            TempImage = TileImages.Images.Item(GetTileImageIndex(TileNo))

            'Add the Image to the Temp Gaphic
            TempGraphic.DrawImage(TempImage, 0, 0, 25, 40)  'Draw the Tile into the ImageList from the Current Poistion
            ' Disposing each Graphics inside the loop releases one label's drawing context before
            ' the next of the 144 is opened.
            TempGraphic.Dispose()
        Next
    End Sub

    ''' <summary>
    ''' Shared by all 144 labels, which TestWall_form_Load wires up. The checked radio button
    ''' decides whether the clicked label becomes the new position or the old one, and choosing the
    ''' old one starts the swap at once.
    ''' </summary>
    Private Sub disc01_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles disc01.Click
        ' Both text boxes must hold integers, since CType throws on empty or non-numeric text. The
        ' position that is not being set is read only to stop the same label from being picked
        ' twice.
        Dim NewPosition As Integer = CType(TextBox1.Text, Integer)
        Dim OldPosition As Integer = CType(TextBox2.Text, Integer)
        ' TabIndex is zero based, so the label with TabIndex 0 is position 1 and the label with
        ' TabIndex 143 is position 144.
        Dim Number As Integer = CType(sender, Label).TabIndex + 1

        ' A click on the label already chosen as the old position is ignored, so a tile is not
        ' swapped with itself. TextBox3 shows the tile number at the chosen position.
        If RadioButton1.Checked = True Then
            If Number <> OldPosition Then
                NewPosition = Number

                TextBox1.Text = CType(NewPosition, String)
                TextBox3.Text = CType(TempWall(NewPosition), String)
            End If
        End If

        ' This test runs after the RadioButton1 test, so when the swap below switches back to
        ' RadioButton1 the current click is not taken again as a new position.
        If RadioButton2.Checked = True Then
            If Number <> NewPosition Then
                OldPosition = Number

                TextBox2.Text = CType(OldPosition, String)
                TextBox4.Text = CType(TempWall(OldPosition), String)

                ' The swap reads its two positions back from TextBox1 and TextBox2, so both must
                ' be set before this line.
                SwapTiles_btn.PerformClick()
            End If
        End If
    End Sub

    ''' <summary>
    ''' disc01 is already wired by its Handles clause, and the other 143 labels are attached here so
    ''' one handler serves the whole wall. A label left off this list would not respond to clicks.
    ''' </summary>
    Private Sub TestWall_form_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        AddHandler disc02.Click, AddressOf disc01_Click
        AddHandler disc03.Click, AddressOf disc01_Click
        AddHandler disc04.Click, AddressOf disc01_Click
        AddHandler disc05.Click, AddressOf disc01_Click
        AddHandler disc06.Click, AddressOf disc01_Click
        AddHandler disc07.Click, AddressOf disc01_Click
        AddHandler disc08.Click, AddressOf disc01_Click
        AddHandler disc09.Click, AddressOf disc01_Click
        AddHandler disc10.Click, AddressOf disc01_Click
        AddHandler disc11.Click, AddressOf disc01_Click
        AddHandler disc12.Click, AddressOf disc01_Click
        AddHandler disc13.Click, AddressOf disc01_Click
        AddHandler disc14.Click, AddressOf disc01_Click
        AddHandler disc15.Click, AddressOf disc01_Click
        AddHandler disc16.Click, AddressOf disc01_Click
        AddHandler disc17.Click, AddressOf disc01_Click
        AddHandler disc18.Click, AddressOf disc01_Click
        AddHandler disc19.Click, AddressOf disc01_Click
        AddHandler disc20.Click, AddressOf disc01_Click
        AddHandler disc21.Click, AddressOf disc01_Click
        AddHandler disc22.Click, AddressOf disc01_Click
        AddHandler disc23.Click, AddressOf disc01_Click
        AddHandler disc24.Click, AddressOf disc01_Click
        AddHandler disc25.Click, AddressOf disc01_Click
        AddHandler disc26.Click, AddressOf disc01_Click
        AddHandler disc27.Click, AddressOf disc01_Click
        AddHandler disc28.Click, AddressOf disc01_Click
        AddHandler disc29.Click, AddressOf disc01_Click
        AddHandler disc30.Click, AddressOf disc01_Click
        AddHandler disc31.Click, AddressOf disc01_Click
        AddHandler disc32.Click, AddressOf disc01_Click
        AddHandler disc33.Click, AddressOf disc01_Click
        AddHandler disc34.Click, AddressOf disc01_Click
        AddHandler disc35.Click, AddressOf disc01_Click
        AddHandler disc36.Click, AddressOf disc01_Click
        AddHandler disc37.Click, AddressOf disc01_Click
        AddHandler disc38.Click, AddressOf disc01_Click
        AddHandler disc39.Click, AddressOf disc01_Click
        AddHandler disc40.Click, AddressOf disc01_Click
        AddHandler disc41.Click, AddressOf disc01_Click
        AddHandler disc42.Click, AddressOf disc01_Click
        AddHandler disc43.Click, AddressOf disc01_Click
        AddHandler disc44.Click, AddressOf disc01_Click
        AddHandler disc45.Click, AddressOf disc01_Click
        AddHandler disc46.Click, AddressOf disc01_Click
        AddHandler disc47.Click, AddressOf disc01_Click
        AddHandler disc48.Click, AddressOf disc01_Click
        AddHandler disc49.Click, AddressOf disc01_Click
        AddHandler disc50.Click, AddressOf disc01_Click
        AddHandler disc51.Click, AddressOf disc01_Click
        AddHandler disc52.Click, AddressOf disc01_Click
        AddHandler disc53.Click, AddressOf disc01_Click
        AddHandler disc54.Click, AddressOf disc01_Click
        AddHandler disc55.Click, AddressOf disc01_Click
        AddHandler disc56.Click, AddressOf disc01_Click
        AddHandler disc57.Click, AddressOf disc01_Click
        AddHandler disc58.Click, AddressOf disc01_Click
        AddHandler disc59.Click, AddressOf disc01_Click
        AddHandler disc60.Click, AddressOf disc01_Click
        AddHandler disc61.Click, AddressOf disc01_Click
        AddHandler disc62.Click, AddressOf disc01_Click
        AddHandler disc63.Click, AddressOf disc01_Click
        AddHandler disc64.Click, AddressOf disc01_Click
        AddHandler disc65.Click, AddressOf disc01_Click
        AddHandler disc66.Click, AddressOf disc01_Click
        AddHandler disc67.Click, AddressOf disc01_Click
        AddHandler disc68.Click, AddressOf disc01_Click
        AddHandler disc69.Click, AddressOf disc01_Click
        AddHandler disc70.Click, AddressOf disc01_Click
        AddHandler disc71.Click, AddressOf disc01_Click
        AddHandler disc72.Click, AddressOf disc01_Click
        AddHandler disc73.Click, AddressOf disc01_Click
        AddHandler disc74.Click, AddressOf disc01_Click
        AddHandler disc75.Click, AddressOf disc01_Click
        AddHandler disc76.Click, AddressOf disc01_Click
        AddHandler disc77.Click, AddressOf disc01_Click
        AddHandler disc78.Click, AddressOf disc01_Click
        AddHandler disc79.Click, AddressOf disc01_Click
        AddHandler disc80.Click, AddressOf disc01_Click
        AddHandler disc81.Click, AddressOf disc01_Click
        AddHandler disc82.Click, AddressOf disc01_Click
        AddHandler disc83.Click, AddressOf disc01_Click
        AddHandler disc84.Click, AddressOf disc01_Click
        AddHandler disc85.Click, AddressOf disc01_Click
        AddHandler disc86.Click, AddressOf disc01_Click
        AddHandler disc87.Click, AddressOf disc01_Click
        AddHandler disc88.Click, AddressOf disc01_Click
        AddHandler disc89.Click, AddressOf disc01_Click
        AddHandler disc90.Click, AddressOf disc01_Click
        AddHandler disc91.Click, AddressOf disc01_Click
        AddHandler disc92.Click, AddressOf disc01_Click
        AddHandler disc93.Click, AddressOf disc01_Click
        AddHandler disc94.Click, AddressOf disc01_Click
        AddHandler disc95.Click, AddressOf disc01_Click
        AddHandler disc96.Click, AddressOf disc01_Click
        AddHandler disc97.Click, AddressOf disc01_Click
        AddHandler disc98.Click, AddressOf disc01_Click
        AddHandler disc99.Click, AddressOf disc01_Click
        AddHandler disc100.Click, AddressOf disc01_Click
        AddHandler disc101.Click, AddressOf disc01_Click
        AddHandler disc102.Click, AddressOf disc01_Click
        AddHandler disc103.Click, AddressOf disc01_Click
        AddHandler disc104.Click, AddressOf disc01_Click
        AddHandler disc105.Click, AddressOf disc01_Click
        AddHandler disc106.Click, AddressOf disc01_Click
        AddHandler disc107.Click, AddressOf disc01_Click
        AddHandler disc108.Click, AddressOf disc01_Click
        AddHandler disc109.Click, AddressOf disc01_Click
        AddHandler disc110.Click, AddressOf disc01_Click
        AddHandler disc111.Click, AddressOf disc01_Click
        AddHandler disc112.Click, AddressOf disc01_Click
        AddHandler disc113.Click, AddressOf disc01_Click
        AddHandler disc114.Click, AddressOf disc01_Click
        AddHandler disc115.Click, AddressOf disc01_Click
        AddHandler disc116.Click, AddressOf disc01_Click
        AddHandler disc117.Click, AddressOf disc01_Click
        AddHandler disc118.Click, AddressOf disc01_Click
        AddHandler disc119.Click, AddressOf disc01_Click
        AddHandler disc120.Click, AddressOf disc01_Click
        AddHandler disc121.Click, AddressOf disc01_Click
        AddHandler disc122.Click, AddressOf disc01_Click
        AddHandler disc123.Click, AddressOf disc01_Click
        AddHandler disc124.Click, AddressOf disc01_Click
        AddHandler disc125.Click, AddressOf disc01_Click
        AddHandler disc126.Click, AddressOf disc01_Click
        AddHandler disc127.Click, AddressOf disc01_Click
        AddHandler disc128.Click, AddressOf disc01_Click
        AddHandler disc129.Click, AddressOf disc01_Click
        AddHandler disc130.Click, AddressOf disc01_Click
        AddHandler disc131.Click, AddressOf disc01_Click
        AddHandler disc132.Click, AddressOf disc01_Click
        AddHandler disc133.Click, AddressOf disc01_Click
        AddHandler disc134.Click, AddressOf disc01_Click
        AddHandler disc135.Click, AddressOf disc01_Click
        AddHandler disc136.Click, AddressOf disc01_Click
        AddHandler disc137.Click, AddressOf disc01_Click
        AddHandler disc138.Click, AddressOf disc01_Click
        AddHandler disc139.Click, AddressOf disc01_Click
        AddHandler disc140.Click, AddressOf disc01_Click
        AddHandler disc141.Click, AddressOf disc01_Click
        AddHandler disc142.Click, AddressOf disc01_Click
        AddHandler disc143.Click, AddressOf disc01_Click
        AddHandler disc144.Click, AddressOf disc01_Click
    End Sub

    ''' <summary>
    ''' Reads both positions from the text boxes, exchanges their tile numbers in TempWall, then
    ''' redraws each label with the tile it now holds. For example, with TempWall(5) = 20 and
    ''' TempWall(9) = 33, the swap leaves TempWall(5) = 33 and TempWall(9) = 20, so Controls(139)
    ''' shows tile 33 and Controls(135) shows tile 20.
    ''' </summary>
    Private Sub SwapTiles_btn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SwapTiles_btn.Click
        Dim TempGraphic As System.Drawing.Graphics
        Dim TempImage As System.Drawing.Image

        Dim NewPosition As Integer = CType(TextBox1.Text, Integer)
        Dim OldPosition As Integer = CType(TextBox2.Text, Integer)
        ' Uses the same reverse mapping as LoadWall_btn_Click, where position p is Me.Controls(144
        ' - p).
        Dim TempLabel1 As Label = CType(Me.Controls(144 - NewPosition), Label)
        Dim TempLabel2 As Label = CType(Me.Controls(144 - OldPosition), Label)
        Dim NewTileNo As Integer = TempWall(NewPosition)
        Dim OldTileNo As Integer = TempWall(OldPosition)

        'Swap the Tiles in the array
        TempWall(NewPosition) = OldTileNo
        TempWall(OldPosition) = NewTileNo

        ' Reading the array again after the swap makes NewTileNo the tile now at NewPosition,
        ' which is the one drawn on TempLabel1 below.
        NewTileNo = TempWall(NewPosition)
        OldTileNo = TempWall(OldPosition)

        'Swap the Tiles in the form
        'New Tile
        TempGraphic = System.Drawing.Graphics.FromHwnd(TempLabel1.Handle)
        TempImage = TileImages.Images.Item(GetTileImageIndex(NewTileNo))

        'Add the Image to the Temp Gaphic
        TempGraphic.DrawImage(TempImage, 0, 0, 25, 40)  'Draw the Tile into the ImageList from the Current Poistion
        TempGraphic.Dispose()

        'Old Tile
        TempGraphic = System.Drawing.Graphics.FromHwnd(TempLabel2.Handle)
        TempImage = TileImages.Images.Item(GetTileImageIndex(OldTileNo))

        'Add the Image to the Temp Gaphic
        TempGraphic.DrawImage(TempImage, 0, 0, 25, 40)  'Draw the Tile into the ImageList from the Current Poistion
        TempGraphic.Dispose()

        ' With RadioButton1 checked again, the next label click picks a new position and starts
        ' the next pair.
        RadioButton1.Checked = True 'Ready to Select the New Tile
    End Sub

    ''' <summary>
    ''' Assigns the current TempWall to SaveWall and then closes, and the Closing handler still sets
    ''' TestingFlag afterwards.
    ''' </summary>
    Private Sub SaveWall_btn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveWall_btn.Click
        SaveWall = TempWall

        Me.Close()
    End Sub
End Class
