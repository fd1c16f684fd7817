''' <summary>
''' Loads a tariff XML file from the application directory when the form opens and shows its time
''' bands in a tree control. The load routine copies each time band's fields into a shared array of
''' records and adds one child tree node per band. Tree nodes and array slots are appended in the
''' same order, so array slot n matches the nth band read. Errors are reported in a message box
''' rather than thrown.
''' </summary>
Public Class TDUltraTree

    Private mint_TariffData_NodeCountTariffData As Integer
    Private mint_TariffData_NodeCountTimeBandList As Integer
    ''' <summary>
    ''' Highest array slot filled so far; it is raised before each write, so with a starting value
    ''' of 0 the first band lands in slot 1.
    ''' </summary>
    Private mint_TariffData_NodeCountTimeBand As Integer

    ''' <summary>
    ''' Slot 0 is left empty by the loader, so bands occupy slots 1 through the counter above.
    ''' </summary>
    Public mstruct_TariffData_TimeBandComponent() As struct_TariffData_TimeBandComponent
    Public Structure struct_TariffData_TimeBandComponent
        Dim Name As String
        Dim Type As String
        Dim SpecialDate As String
        Dim StartTime As String
        Dim EndTime As String
        Dim StartDay As String
        Dim EndDay As String
        Dim Desc As String
        ''' <summary>
        ''' Copies all eight fields in order; the loader fills fields one by one and does not call
        ''' this.
        ''' </summary>
        Public Sub New(ByVal strName As String, ByVal strType As String, ByVal strSpecialDate As String, ByVal strStartTime As String, ByVal strEndTime As String, ByVal strStartDay As String, ByVal strEndDay As String, ByVal strDesc As String)
            Name = strName
            Type = strType
            SpecialDate = strSpecialDate
            StartTime = strStartTime
            EndTime = strEndTime
            StartDay = strStartDay
            EndDay = strEndDay
            Desc = strDesc
        End Sub
    End Structure

    Public mstruct_TariffData_TimeBandNameComponent() As String
    Public mstruct_TariffData_TimeBandNameList() As String
    Private Sub TDUltraTree_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load

        Me.Show()
        ' Show runs first, so the form is on screen while the file loads and before the
        ' elapsed-time message box appears.
        Open_TariffData_XMLToGUI(modConstants.gstr_Generic_ApplicationDirectory & "\" & modConstants.gstrTariffDataFileNameDefault)

    End Sub

    Private Function Open_TariffData_XMLToGUI(ByVal str_TariffData_FileName As String) As Boolean
        Dim mdat_TimeStart As Date = Now()
        Dim mdat_TimeStop As Date
        Dim mts_TimeSpan As TimeSpan
        Dim int_L1NodeIndex As Integer
        Dim int_L2NodeIndex As Integer
        Dim int_L1NodeCount As Integer
        Dim int_L2NodeCount As Integer

        Dim InstanceNode_L1 As Infragistics.Win.UltraWinTree.UltraTreeNode
        Dim InstanceNode_L2 As Infragistics.Win.UltraWinTree.UltraTreeNode

        Dim xmlDoc_Current As New System.Xml.XmlDocument()
        Dim xmlNode_Down As System.Xml.XmlNode
        Dim xmlNode_ReturnNodeL1 As Xml.XmlNode
        Dim xmlNode_ReturnNodeL2 As Xml.XmlNode

        Try
            ' Resets the array to a single empty slot 0, dropping records from any earlier load.
            ReDim mstruct_TariffData_TimeBandComponent(0)
            ' Suspends tree repainting while nodes are added; both the success path and the Catch
            ' block call EndUpdate to resume it.
            Me.UTTariffData.BeginUpdate()

            ' With no resolver, external resources referenced by the file, such as a DTD, are not
            ' fetched.
            xmlDoc_Current.XmlResolver = Nothing
            xmlDoc_Current.Load(str_TariffData_FileName)
            xmlNode_Down = xmlDoc_Current.SelectSingleNode("TariffData")
            ' Only the local reference is cleared; the selected node still reaches its own
            ' document tree.
            xmlDoc_Current = Nothing
            '----------------------------------------------
            If Not xmlNode_Down Is Nothing Then
                int_L1NodeCount = xmlNode_Down.ChildNodes.Count
                For int_L1NodeIndex = 0 To int_L1NodeCount - 1
                    xmlNode_ReturnNodeL1 = xmlNode_Down.ChildNodes(int_L1NodeIndex)

                    ' Only children with the time-band-list name are read; any other element under
                    ' the root is skipped.
                    If xmlNode_ReturnNodeL1.Name = modConstants.gstrXML_TariffData_TimeBandList Then
                        int_L2NodeCount = xmlNode_ReturnNodeL1.ChildNodes.Count
                        For int_L2NodeIndex = 0 To int_L2NodeCount - 1
                            ' Requires the tree to already hold a root node with at least one
                            ' child; otherwise indexing throws and the Catch block handles it.
                            InstanceNode_L1 = Me.UTTariffData.Nodes(0).Nodes(0)
                            InstanceNode_L2 = New Infragistics.Win.UltraWinTree.UltraTreeNode

                            InstanceNode_L2.Tag = "Time Band"
                            ' Placeholder caption, replaced by the band's Name once its fields are
                            ' read.
                            InstanceNode_L2.Text = "Time Band"
                            xmlNode_ReturnNodeL2 = xmlNode_ReturnNodeL1.ChildNodes(int_L2NodeIndex)
                            If Not xmlNode_ReturnNodeL2 Is Nothing Then
                                mint_TariffData_NodeCountTimeBand = mint_TariffData_NodeCountTimeBand + 1
                                ReDim Preserve mstruct_TariffData_TimeBandComponent(mint_TariffData_NodeCountTimeBand)
                                ' Name, StartTime, EndTime, StartDay, EndDay and Desc are
                                ' required: if one is absent, SelectSingleNode returns Nothing,
                                ' InnerText throws, and loading stops with the bands read so far
                                ' still in the tree and array.
                                mstruct_TariffData_TimeBandComponent(mint_TariffData_NodeCountTimeBand).Name = xmlNode_ReturnNodeL2.SelectSingleNode("Name").InnerText
                                ' Type and SpecialDate are optional and stay Nothing when absent.
                                If xmlNode_ReturnNodeL2.SelectSingleNode("Type") IsNot Nothing Then
                                    mstruct_TariffData_TimeBandComponent(mint_TariffData_NodeCountTimeBand).Type = xmlNode_ReturnNodeL2.SelectSingleNode("Type").InnerText
                                End If
                                If xmlNode_ReturnNodeL2.SelectSingleNode("SpecialDate") IsNot Nothing Then
                                    mstruct_TariffData_TimeBandComponent(mint_TariffData_NodeCountTimeBand).SpecialDate = xmlNode_ReturnNodeL2.SelectSingleNode("SpecialDate").InnerText
                                End If
                                mstruct_TariffData_TimeBandComponent(mint_TariffData_NodeCountTimeBand).StartTime = xmlNode_ReturnNodeL2.SelectSingleNode("StartTime").InnerText
                                mstruct_TariffData_TimeBandComponent(mint_TariffData_NodeCountTimeBand).EndTime = xmlNode_ReturnNodeL2.SelectSingleNode("EndTime").InnerText
                                mstruct_TariffData_TimeBandComponent(mint_TariffData_NodeCountTimeBand).StartDay = xmlNode_ReturnNodeL2.SelectSingleNode("StartDay").InnerText
                                mstruct_TariffData_TimeBandComponent(mint_TariffData_NodeCountTimeBand).EndDay = xmlNode_ReturnNodeL2.SelectSingleNode("EndDay").InnerText
                                mstruct_TariffData_TimeBandComponent(mint_TariffData_NodeCountTimeBand).Desc = xmlNode_ReturnNodeL2.SelectSingleNode("Desc").InnerText
                                InstanceNode_L2.Text = xmlNode_ReturnNodeL2.SelectSingleNode("Name").InnerText
                            End If
                            ' The node is added even when no XML child was found, keeping one tree
                            ' node per index.
                            InstanceNode_L1.Nodes.Add(InstanceNode_L2)
                        Next int_L2NodeIndex
                    End If

                    '----------------------------------------------
                Next int_L1NodeIndex
            End If
            '----------------------------------------------
            Me.UTTariffData.BringToFront()
            Me.UTTariffData.Show()
            Me.UTTariffData.EndUpdate()

            mdat_TimeStop = Now()
            mts_TimeSpan = mdat_TimeStop.Subtract(mdat_TimeStart)
            ' TotalSeconds counts the whole span, so 75 seconds shows as 75.
            MessageBox.Show("Elapsed time in seconds: " & Int(mts_TimeSpan.TotalSeconds).ToString)
            ' Runs after EndUpdate and after the message box closes, so every band node is
            ' visible.
            Me.UTTariffData.ExpandAll(Infragistics.Win.UltraWinTree.ExpandAllType.Always)
            '----------------------------------------------
        Catch ex As Exception
            ' Without this call, an error would leave the tree with painting suspended.
            Me.UTTariffData.EndUpdate()
            MessageBox.Show(ex.Message, "Open TariffData XML To GUI", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Function
End Class
