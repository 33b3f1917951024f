' Drives the read and write windows of the example program and the data connector directly, then
' checks what they show against the tag values held by the StandIn DataService. Each test opens
' its window from the main menu through the shared UI helpers. It clicks buttons and collects the
' message boxes that appear as "caption|text" strings. Tests that change tags, or that change the
' network node, put them back in a Finally block, because every test reads the same DataService.
Imports StandIn

Public Class DataTests
    <Fact>
    Public Sub ReadValuesStreamsAddedTagsAndReadsThemSynchronously()
        UI.Run(Sub()
                   Dim main = StartMain()
                   Dim form = Open(Of FormReadValues)(main, main.ToolStripMenuItemReadValues)
                   form.ButtonAddTags.PerformClick()
                   form.ButtonAddRamp2.PerformClick()
                   ' WaitFor pumps window messages until all four "name = " prefixes appear, so
                   ' the streamed updates have to reach the text box within the default five
                   ' seconds.
                   Assert.True(WaitFor(Function() {"Ramp.Value = ", "Sine.Value = ", "Random.Value = ", "Ramp2.Value = "}.All(Function(t) form.TextBoxValues.Text.Contains(t))))

                   form.ButtonRemoveTags.PerformClick()
                   form.ButtonRemveRamp2.PerformClick()
                   ' The condition never holds, so this only runs timers and messages for 300 ms.
                   ' That lets updates already queued before the removal land before the text is
                   ' captured.
                   WaitFor(Function() False, 300)
                   Dim stopped = form.TextBoxValues.Text
                   WaitFor(Function() False, 1200)
                   ' Another 1200 ms of message pumping with unchanged text shows that removing
                   ' the tags stopped the stream.
                   Assert.Equal(stopped, form.TextBoxValues.Text)

                   Dim sync = Dialogs(Sub() form.ButtonSyncRead.PerformClick()).Single()
                   ' The pattern asserts only the first three lines, Ramp, Sine and Random. Ramp2
                   ' was added for streaming and is not required in the synchronous read result.
                   Assert.Matches("^Sync Read Results\|Ramp.Value = [-0-9.E]+\r?\nSine.Value = [-0-9.E]+\r?\nRandom.Value = [-0-9.E]+", sync)
                   Dim opc = Dialogs(Sub() form.ButtonReadOPCItems.PerformClick()).Single()
                   Assert.Matches("^Read OPC Items Results\|OPCSystems.NET\\Local.Ramp.Value = [-0-9.E]+\r?\n", opc)
               End Sub)
    End Sub

    <Fact>
    Public Sub WriteValuesWritesThePumpTypedNumberAndMultiTagWrites()
        UI.Run(Sub()
                   Dim main = StartMain()
                   Dim form = Open(Of FormWriteValues)(main, main.ToolStripMenuItemWriteValues)
                   Try
                       form.ButtonTurnPumpOn.PerformClick()
                       Assert.Equal(True, TagValue("Pump.Value"))
                       form.ButtonTurnPumpOff.PerformClick()
                       Assert.Equal(False, TagValue("Pump.Value"))

                       form.TextBoxValue.Text = "42.5"
                       form.ButtonWriteValue.PerformClick()
                       ' The text "42.5" is parsed and written as a number, so the tag reads back
                       ' as Double 42.5.
                       Assert.Equal(42.5, TagValue("Write OPC Output.Value"))
                       form.TextBoxValue.Text = "forty"
                       ' A non-numeric entry yields exactly one message box, and the next
                       ' assertion shows that the tag keeps its previous value.
                       Assert.Equal({"Change Value|Value is not a Number"}, Dialogs(Sub() form.ButtonWriteValue.PerformClick()))
                       Assert.Equal(42.5, TagValue("Write OPC Output.Value"))

                       ' Builds the expected summary. For example, expect("X", "") gives
                       ' "X|Pump.Value = Success" plus a newline, followed by the same line for
                       ' each of the other two tags in that order. The second argument prefixes
                       ' each tag name.
                       Dim expect = Function(caption As String, written As String) caption & "|" & String.Join("", {"Pump.Value", "Write OPC Output.Value", "Write String.Value"}.Select(Function(t) written & t & " = Success" & Environment.NewLine))
                       Assert.Equal({expect("Sync Write Results", "")}, Dialogs(Sub() form.ButtonSyncWriteTags.PerformClick()))
                       Assert.Equal("Sync Write To String", TagValue("Write String.Value"))
                       Assert.Equal({expect("Sync Write with Confirmations Results", "")}, Dialogs(Sub() form.ButtonSyncWriteTagsWithConfirmation.PerformClick()))
                       Assert.Equal(100.0, TagValue("Write OPC Output.Value"))
                       Assert.Equal({expect("WriteOPCItems Results", "OPCSystems.NET\Local.")}, Dialogs(Sub() form.ButtonWriteOPCItems.PerformClick()))
                       Assert.Equal(True, TagValue("Pump.Value"))
                       ' Clears the string tag, so the check after the next click proves that the
                       ' no-results write set it again.
                       DataService.Write("", "Write String.Value", "")
                       Assert.Single(Dialogs(Sub() form.ButtonWriteOPCItemsWithoutResults.PerformClick()), "Values written|Values transfered to service, no result will be returned to keep call non blocking")
                       Assert.Equal("Write OPC Items", TagValue("Write String.Value"))
                   Finally
                       ' Resets all three written tags, so later tests start from False, 0 and an
                       ' empty string whatever failed above.
                       DataService.Write("", "Pump.Value", False)
                       DataService.Write("", "Write OPC Output.Value", 0)
                       DataService.Write("", "Write String.Value", "")
                   End Try
               End Sub)
    End Sub

    <Fact>
    Public Sub NetworkNodeRepointsWindowsAndReadsThroughTheAlias()
        UI.Run(Sub()
                   Dim main = StartMain()
                   Dim options = Open(Of FormConfigureOptions)(main, main.ToolStripMenuItemConfigureOptions)
                   Dim read = Open(Of FormReadValues)(main, main.ToolStripMenuItemReadValues)
                   Dim logging = Open(Of FormDataLogging)(main, main.ToolStripMenuItemDataLogging)
                   Try
                       ' With ok False the dialog is cancelled, so the node stays empty and reads
                       ' still return good values.
                       SetNode(main, "far-node", False)
                       Assert.Equal("", ModuleNetworkNode.NetworkNode)
                       Assert.DoesNotContain("Bad Quality", Dialogs(Sub() read.ButtonSyncRead.PerformClick()).Single())

                       SetNode(main, "far-node")
                       Assert.StartsWith("OPC Systems.NET Example Connected to far-node", main.Text)
                       Assert.Equal("far-node", options.TextBoxNetworkNode.Text)
                       Assert.Equal("far-node", logging.TextBoxNetworkNode.Text)
                       ' Joining with a trailing empty element makes the expected text end with a
                       ' newline after the Random line.
                       Assert.Equal(String.Join(Environment.NewLine, {"Sync Read Results|Ramp.Value = Bad Quality", "Sine.Value = Bad Quality", "Random.Value = Bad Quality", ""}),
                                    Dialogs(Sub() read.ButtonSyncRead.PerformClick()).Single())
                   Finally
                       SetNode(main, "localhost")
                       ' SetNode only acts through the dialog; the module's node is also cleared
                       ' directly so no other test inherits it.
                       ModuleNetworkNode.SetNetworkNode("")
                   End Try
                   Assert.DoesNotContain("Bad Quality", Dialogs(Sub() read.ButtonSyncRead.PerformClick()).Single())
               End Sub)
    End Sub

    <Fact>
    Public Sub MultiTagWritesOfUnequalLengthGiveInvalidArraySize()
        UI.Run(Sub()
                   Dim data As New OPCSystemsDataConnector.OPCSystemsData
                   Dim tags = {"Pump.Value", "Write String.Value"}
                   Dim values = New Object() {True}
                   ' Two tags but one value: each call returns one code per tag, and the test pins
                   ' the exact codes for the length mismatch.
                   Assert.Equal({2, 2}, data.SyncWriteTags(tags, values))
                   Assert.Equal({3, 3}, data.SyncWriteTagsWithConfirmation(tags, values, 100, 0.0001))
                   Assert.Equal({3, 3}, data.WriteOPCItems("", tags, values, 100))
                   ' Pump is still False, so the mismatched calls wrote nothing, not even the
                   ' first tag that had a matching value.
                   Assert.Equal(False, TagValue("Pump.Value"))
               End Sub)
    End Sub
End Class
