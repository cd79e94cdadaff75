''' <summary>
''' Supplies the sales-rep screen with fixed command and table strings and prepares its GridEX. When
''' A4150LastView is blank or "Default", the grid gets a built-in card-view look, which is then
''' written to the user's Documents folder. Any other name is loaded through [Global].LoadGridLayout
''' under the "A4150" key.
''' </summary>
Module MOD_A4150

#Region "Variables"
    Public ReadOnly Property GridMainSelectCmd() As String
        Get
            Return "EXEC GetSALESREP"
        End Get
    End Property

    Public ReadOnly Property GridMainTable() As String
        Get
            Return "SLSM"
        End Get
    End Property
#End Region

    Public Sub A4150_GridexView(ByVal GridMain As Janus.Windows.GridEX.GridEX)
        Dim LayoutName As String

A4150_GridexView_Loop:
        ' The setting is read again on every pass through the label. After a False from
        ' LoadGridLayout below, the loop ends only when this setting reads blank or "Default", or
        ' when a later load succeeds.
        LayoutName = My.Settings.A4150LastView.Trim

        If LayoutName = "" Or LayoutName = "Default" Then
            GridMain.ThemedAreas = Janus.Windows.GridEX.ThemedArea.None
            GridMain.RootTable.RowFormatStyle.ForeColor = Color.Black
            GridMain.CardCaptionFormatStyle.BackColor = Color.Green
            GridMain.CardCaptionFormatStyle.ForeColor = Color.White
            GridMain.CardCaptionFormatStyle.FontBold = Janus.Windows.GridEX.TriState.True
            GridMain.CardColumnHeaderFormatStyle.BackColor = Color.Honeydew
            GridMain.View = Janus.Windows.GridEX.View.CardView
            ' Each card is titled with its Salesperson Name value, so the bound table must have a
            ' column with that exact key.
            GridMain.RootTable.Columns("Salesperson Name").CardCaption = True
            GridMain.AllowEdit = Janus.Windows.GridEX.InheritableBoolean.True
            GridMain.FilterRowFormatStyle.ForeColor = Color.Black

            [Global].SaveGridLayout(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\DALREREL\" & GridMain.Tag.ToString.Trim & ".gxl", GridMain)
        Else
            If [Global].LoadGridLayout("A4150", LayoutName, GridMain) = False Then GoTo A4150_GridexView_Loop
        End If

        LayoutName = Nothing
    End Sub

End Module
