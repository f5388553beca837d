' Holds three MainForm helpers: one turns tooltips on or off on this form and on two other forms,
' one refills five combo boxes with fixed option lists and selects given positions, and one starts
' an asynchronous ping. The ping work is split in two. PingHost records the host, timeout and a
' fresh token, starts the request and returns at once. OnPingCompleted later writes the outcome
' into mSuccess and mIP. Code that reads those two fields gets a result only after the handler has
' run for the latest request, and mPing is replaced on every PingHost call.
Imports System.Net.NetworkInformation

Partial Public Class MainForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Declared WithEvents so that the Handles clause on OnPingCompleted follows whichever Ping
    ''' object is assigned here; each new assignment detaches the old instance's event and attaches
    ''' the new one.
    ''' </summary>
    Private WithEvents mPing As Ping

#Region "Tooltipps"
    ''' <summary>
    ''' Has no declared return type, so it returns Object, and it always returns True; callers get
    ''' no signal of failure from the result.
    ''' </summary>
    Private Function SetTooltipsEnabled(ByVal Enable As Boolean)
        If Enable = True Then
            ToolTip.Active = True
            ' Reading My.Forms.FolderSelectForm or My.Forms.ChangelogForm creates that form's
            ' default instance if it does not exist yet. Calling this method therefore also
            ' instantiates those forms, which keeps their tooltip state in step before they are
            ' first shown.
            My.Forms.FolderSelectForm.ToolTipFolder.Active = True
            My.Forms.ChangelogForm.ToolTipChangelog.Active = True
            ' Tooltipps mirrors the Active state set just above, so other code can read the
            ' current setting without querying a ToolTip component.
            Tooltipps = True
            ' The picture box shows the action the next click would take: the delete icon while
            ' tooltips are on, and the add icon while they are off.
            PictureBoxTooltip.Image = My.Resources.ImageResources.comment_delete
        Else
            ToolTip.Active = False
            My.Forms.FolderSelectForm.ToolTipFolder.Active = False
            My.Forms.ChangelogForm.ToolTipChangelog.Active = False
            Tooltipps = False
            PictureBoxTooltip.Image = My.Resources.ImageResources.comment_add
        End If
        Return True
    End Function
#End Region

#Region "Cardreader and Provider"
    ''' <summary>
    ''' Rebuilds all five lists from scratch and then applies the caller's indices. The cardreader 0
    ''' and cardreader 1 lists end up with 38 items each (0 to 37 valid), the USB list with 43 (0 to
    ''' 42), and each provider list with 42 (0 to 41). An index of -1 leaves a box with no
    ''' selection. Any value past the last item makes the SelectedIndex setter throw
    ''' ArgumentOutOfRangeException and stops the method part way. Like SetTooltipsEnabled, it
    ''' returns Object and always returns True when it completes.
    ''' </summary>
    Private Function PopulateSelectors(ByVal IndexCardreader0 As Integer, ByVal IndexCardreader1 As Integer, ByVal IndexCardreaderUSB As Integer, ByVal IndexProvider1 As Integer, ByVal IndexProvider2 As Integer)
        ' Clearing first keeps repeated calls from appending duplicate entries; each call leaves
        ' exactly the items added below.
        ComboBoxCardreader0Device.Items.Clear()
        ' Index 0 of each cardreader list is always CardreaderUse. Entries from ResourceStrings
        ' follow it, so a stored index of n refers to the nth resource entry after this leading
        ' item.
        ComboBoxCardreader0Device.Items.Add(CardreaderUse)
        ComboBoxCardreader0Device.Items.Add(ResourceStrings.GetString(""))
        ComboBoxCardreader0Device.Items.Add(ResourceStrings.GetString(""))
        ComboBoxCardreader0Device.Items.Add(ResourceStrings.GetString(""))
        ComboBoxCardreader0Device.Items.Add(ResourceStrings.GetString(""))
        ComboBoxCardreader0Device.Items.Add(ResourceStrings.GetString(""))
        ComboBoxCardreader0Device.Items.Add(ResourceStrings.GetString(""))
        ComboBoxCardreader0Device.Items.Add(ResourceStrings.GetString(""))
        ComboBoxCardreader0Device.Items.Add(ResourceStrings.GetString(""))
        ComboBoxCardreader0Device.Items.Add(ResourceStrings.GetString(""))
        ComboBoxCardreader0Device.Items.Add(ResourceStrings.GetString(""))
        ComboBoxCardreader0Device.Items.Add(ResourceStrings.GetString(""))
        ComboBoxCardreader0Device.Items.Add(ResourceStrings.GetString(""))
        ComboBoxCardreader0Device.Items.Add(ResourceStrings.GetString(""))
        ComboBoxCardreader0Device.Items.Add(ResourceStrings.GetString(""))
        ComboBoxCardreader0Device.Items.Add(ResourceStrings.GetString(""))
        ComboBoxCardreader0Device.Items.Add(ResourceStrings.GetString(""))
        ComboBoxCardreader0Device.Items.Add(ResourceStrings.GetString(""))
        ComboBoxCardreader0Device.Items.Add(ResourceStrings.GetString(""))
        ComboBoxCardreader0Device.Items.Add(ResourceStrings.GetString(""))
        ComboBoxCardreader0Device.Items.Add(ResourceStrings.GetString(""))
        ComboBoxCardreader0Device.Items.Add(ResourceStrings.GetString(""))
        ComboBoxCardreader0Device.Items.Add(ResourceStrings.GetString(""))
        ComboBoxCardreader0Device.Items.Add(ResourceStrings.GetString(""))
        ComboBoxCardreader0Device.Items.Add(ResourceStrings.GetString(""))
        ComboBoxCardreader0Device.Items.Add(ResourceStrings.GetString(""))
        ComboBoxCardreader0Device.Items.Add(ResourceStrings.GetString(""))
        ComboBoxCardreader0Device.Items.Add(ResourceStrings.GetString(""))
        ComboBoxCardreader0Device.Items.Add(ResourceStrings.GetString(""))
        ComboBoxCardreader0Device.Items.Add(ResourceStrings.GetString(""))
        ComboBoxCardreader0Device.Items.Add(ResourceStrings.GetString(""))
        ComboBoxCardreader0Device.Items.Add(ResourceStrings.GetString(""))
        ComboBoxCardreader0Device.Items.Add(ResourceStrings.GetString(""))
        ComboBoxCardreader0Device.Items.Add(ResourceStrings.GetString(""))
        ComboBoxCardreader0Device.Items.Add(ResourceStrings.GetString(""))
        ComboBoxCardreader0Device.Items.Add(ResourceStrings.GetString(""))
        ComboBoxCardreader0Device.Items.Add(ResourceStrings.GetString(""))
        ComboBoxCardreader0Device.Items.Add(ResourceStrings.GetString(""))
        ' Same layout as the cardreader 0 list: CardreaderUse at index 0 followed by 37 resource
        ' entries.
        ComboBoxCardreader1Device.Items.Clear()
        ComboBoxCardreader1Device.Items.Add(CardreaderUse)
        ComboBoxCardreader1Device.Items.Add(ResourceStrings.GetString(""))
        ComboBoxCardreader1Device.Items.Add(ResourceStrings.GetString(""))
        ComboBoxCardreader1Device.Items.Add(ResourceStrings.GetString(""))
        ComboBoxCardreader1Device.Items.Add(ResourceStrings.GetString(""))
        ComboBoxCardreader1Device.Items.Add(ResourceStrings.GetString(""))
        ComboBoxCardreader1Device.Items.Add(ResourceStrings.GetString(""))
        ComboBoxCardreader1Device.Items.Add(ResourceStrings.GetString(""))
        ComboBoxCardreader1Device.Items.Add(ResourceStrings.GetString(""))
        ComboBoxCardreader1Device.Items.Add(ResourceStrings.GetString(""))
        ComboBoxCardreader1Device.Items.Add(ResourceStrings.GetString(""))
        ComboBoxCardreader1Device.Items.Add(ResourceStrings.GetString(""))
        ComboBoxCardreader1Device.Items.Add(ResourceStrings.GetString(""))
        ComboBoxCardreader1Device.Items.Add(ResourceStrings.GetString(""))
        ComboBoxCardreader1Device.Items.Add(ResourceStrings.GetString(""))
        ComboBoxCardreader1Device.Items.Add(ResourceStrings.GetString(""))
        ComboBoxCardreader1Device.Items.Add(ResourceStrings.GetString(""))
        ComboBoxCardreader1Device.Items.Add(ResourceStrings.GetString(""))
        ComboBoxCardreader1Device.Items.Add(ResourceStrings.GetString(""))
        ComboBoxCardreader1Device.Items.Add(ResourceStrings.GetString(""))
        ComboBoxCardreader1Device.Items.Add(ResourceStrings.GetString(""))
        ComboBoxCardreader1Device.Items.Add(ResourceStrings.GetString(""))
        ComboBoxCardreader1Device.Items.Add(ResourceStrings.GetString(""))
        ComboBoxCardreader1Device.Items.Add(ResourceStrings.GetString(""))
        ComboBoxCardreader1Device.Items.Add(ResourceStrings.GetString(""))
        ComboBoxCardreader1Device.Items.Add(ResourceStrings.GetString(""))
        ComboBoxCardreader1Device.Items.Add(ResourceStrings.GetString(""))
        ComboBoxCardreader1Device.Items.Add(ResourceStrings.GetString(""))
        ComboBoxCardreader1Device.Items.Add(ResourceStrings.GetString(""))
        ComboBoxCardreader1Device.Items.Add(ResourceStrings.GetString(""))
        ComboBoxCardreader1Device.Items.Add(ResourceStrings.GetString(""))
        ComboBoxCardreader1Device.Items.Add(ResourceStrings.GetString(""))
        ComboBoxCardreader1Device.Items.Add(ResourceStrings.GetString(""))
        ComboBoxCardreader1Device.Items.Add(ResourceStrings.GetString(""))
        ComboBoxCardreader1Device.Items.Add(ResourceStrings.GetString(""))
        ComboBoxCardreader1Device.Items.Add(ResourceStrings.GetString(""))
        ComboBoxCardreader1Device.Items.Add(ResourceStrings.GetString(""))
        ComboBoxCardreader1Device.Items.Add(ResourceStrings.GetString(""))
        ' This list gets CardreaderUse plus 42 resource entries, five more than the other two
        ' cardreader lists. The upper bound for IndexCardreaderUSB is therefore 42, not 37.
        ComboBoxCardreaderUSBDevice.Items.Clear()
        ComboBoxCardreaderUSBDevice.Items.Add(CardreaderUse)
        ComboBoxCardreaderUSBDevice.Items.Add(ResourceStrings.GetString(""))
        ComboBoxCardreaderUSBDevice.Items.Add(ResourceStrings.GetString(""))
        ComboBoxCardreaderUSBDevice.Items.Add(ResourceStrings.GetString(""))
        ComboBoxCardreaderUSBDevice.Items.Add(ResourceStrings.GetString(""))
        ComboBoxCardreaderUSBDevice.Items.Add(ResourceStrings.GetString(""))
        ComboBoxCardreaderUSBDevice.Items.Add(ResourceStrings.GetString(""))
        ComboBoxCardreaderUSBDevice.Items.Add(ResourceStrings.GetString(""))
        ComboBoxCardreaderUSBDevice.Items.Add(ResourceStrings.GetString(""))
        ComboBoxCardreaderUSBDevice.Items.Add(ResourceStrings.GetString(""))
        ComboBoxCardreaderUSBDevice.Items.Add(ResourceStrings.GetString(""))
        ComboBoxCardreaderUSBDevice.Items.Add(ResourceStrings.GetString(""))
        ComboBoxCardreaderUSBDevice.Items.Add(ResourceStrings.GetString(""))
        ComboBoxCardreaderUSBDevice.Items.Add(ResourceStrings.GetString(""))
        ComboBoxCardreaderUSBDevice.Items.Add(ResourceStrings.GetString(""))
        ComboBoxCardreaderUSBDevice.Items.Add(ResourceStrings.GetString(""))
        ComboBoxCardreaderUSBDevice.Items.Add(ResourceStrings.GetString(""))
        ComboBoxCardreaderUSBDevice.Items.Add(ResourceStrings.GetString(""))
        ComboBoxCardreaderUSBDevice.Items.Add(ResourceStrings.GetString(""))
        ComboBoxCardreaderUSBDevice.Items.Add(ResourceStrings.GetString(""))
        ComboBoxCardreaderUSBDevice.Items.Add(ResourceStrings.GetString(""))
        ComboBoxCardreaderUSBDevice.Items.Add(ResourceStrings.GetString(""))
        ComboBoxCardreaderUSBDevice.Items.Add(ResourceStrings.GetString(""))
        ComboBoxCardreaderUSBDevice.Items.Add(ResourceStrings.GetString(""))
        ComboBoxCardreaderUSBDevice.Items.Add(ResourceStrings.GetString(""))
        ComboBoxCardreaderUSBDevice.Items.Add(ResourceStrings.GetString(""))
        ComboBoxCardreaderUSBDevice.Items.Add(ResourceStrings.GetString(""))
        ComboBoxCardreaderUSBDevice.Items.Add(ResourceStrings.GetString(""))
        ComboBoxCardreaderUSBDevice.Items.Add(ResourceStrings.GetString(""))
        ComboBoxCardreaderUSBDevice.Items.Add(ResourceStrings.GetString(""))
        ComboBoxCardreaderUSBDevice.Items.Add(ResourceStrings.GetString(""))
        ComboBoxCardreaderUSBDevice.Items.Add(ResourceStrings.GetString(""))
        ComboBoxCardreaderUSBDevice.Items.Add(ResourceStrings.GetString(""))
        ComboBoxCardreaderUSBDevice.Items.Add(ResourceStrings.GetString(""))
        ComboBoxCardreaderUSBDevice.Items.Add(ResourceStrings.GetString(""))
        ComboBoxCardreaderUSBDevice.Items.Add(ResourceStrings.GetString(""))
        ComboBoxCardreaderUSBDevice.Items.Add(ResourceStrings.GetString(""))
        ComboBoxCardreaderUSBDevice.Items.Add(ResourceStrings.GetString(""))
        ComboBoxCardreaderUSBDevice.Items.Add(ResourceStrings.GetString(""))
        ComboBoxCardreaderUSBDevice.Items.Add(ResourceStrings.GetString(""))
        ComboBoxCardreaderUSBDevice.Items.Add(ResourceStrings.GetString(""))
        ComboBoxCardreaderUSBDevice.Items.Add(ResourceStrings.GetString(""))
        ComboBoxCardreaderUSBDevice.Items.Add(ResourceStrings.GetString(""))
        ' Selection is applied only after all three cardreader lists are filled. Setting
        ' SelectedIndex before the items exist would throw, and each assignment can raise that
        ' box's SelectedIndexChanged event with the list already complete.
        ComboBoxCardreader0Device.SelectedIndex = IndexCardreader0
        ComboBoxCardreader1Device.SelectedIndex = IndexCardreader1
        ComboBoxCardreaderUSBDevice.SelectedIndex = IndexCardreaderUSB
        ' Provider lists follow the same pattern: clear the list, add ProviderChoose at index 0,
        ' then add 41 resource entries.
        ComboBoxNLine1Provider.Items.Clear()
        ComboBoxNLine1Provider.Items.Add(ProviderChoose)
        ComboBoxNLine1Provider.Items.Add(ResourceStrings.GetString(""))
        ComboBoxNLine1Provider.Items.Add(ResourceStrings.GetString(""))
        ComboBoxNLine1Provider.Items.Add(ResourceStrings.GetString(""))
        ComboBoxNLine1Provider.Items.Add(ResourceStrings.GetString(""))
        ComboBoxNLine1Provider.Items.Add(ResourceStrings.GetString(""))
        ComboBoxNLine1Provider.Items.Add(ResourceStrings.GetString(""))
        ComboBoxNLine1Provider.Items.Add(ResourceStrings.GetString(""))
        ComboBoxNLine1Provider.Items.Add(ResourceStrings.GetString(""))
        ComboBoxNLine1Provider.Items.Add(ResourceStrings.GetString(""))
        ComboBoxNLine1Provider.Items.Add(ResourceStrings.GetString(""))
        ComboBoxNLine1Provider.Items.Add(ResourceStrings.GetString(""))
        ComboBoxNLine1Provider.Items.Add(ResourceStrings.GetString(""))
        ComboBoxNLine1Provider.Items.Add(ResourceStrings.GetString(""))
        ComboBoxNLine1Provider.Items.Add(ResourceStrings.GetString(""))
        ComboBoxNLine1Provider.Items.Add(ResourceStrings.GetString(""))
        ComboBoxNLine1Provider.Items.Add(ResourceStrings.GetString(""))
        ComboBoxNLine1Provider.Items.Add(ResourceStrings.GetString(""))
        ComboBoxNLine1Provider.Items.Add(ResourceStrings.GetString(""))
        ComboBoxNLine1Provider.Items.Add(ResourceStrings.GetString(""))
        ComboBoxNLine1Provider.Items.Add(ResourceStrings.GetString(""))
        ComboBoxNLine1Provider.Items.Add(ResourceStrings.GetString(""))
        ComboBoxNLine1Provider.Items.Add(ResourceStrings.GetString(""))
        ComboBoxNLine1Provider.Items.Add(ResourceStrings.GetString(""))
        ComboBoxNLine1Provider.Items.Add(ResourceStrings.GetString(""))
        ComboBoxNLine1Provider.Items.Add(ResourceStrings.GetString(""))
        ComboBoxNLine1Provider.Items.Add(ResourceStrings.GetString(""))
        ComboBoxNLine1Provider.Items.Add(ResourceStrings.GetString(""))
        ComboBoxNLine1Provider.Items.Add(ResourceStrings.GetString(""))
        ComboBoxNLine1Provider.Items.Add(ResourceStrings.GetString(""))
        ComboBoxNLine1Provider.Items.Add(ResourceStrings.GetString(""))
        ComboBoxNLine1Provider.Items.Add(ResourceStrings.GetString(""))
        ComboBoxNLine1Provider.Items.Add(ResourceStrings.GetString(""))
        ComboBoxNLine1Provider.Items.Add(ResourceStrings.GetString(""))
        ComboBoxNLine1Provider.Items.Add(ResourceStrings.GetString(""))
        ComboBoxNLine1Provider.Items.Add(ResourceStrings.GetString(""))
        ComboBoxNLine1Provider.Items.Add(ResourceStrings.GetString(""))
        ComboBoxNLine1Provider.Items.Add(ResourceStrings.GetString(""))
        ComboBoxNLine1Provider.Items.Add(ResourceStrings.GetString(""))
        ComboBoxNLine1Provider.Items.Add(ResourceStrings.GetString(""))
        ComboBoxNLine1Provider.Items.Add(ResourceStrings.GetString(""))
        ComboBoxNLine1Provider.Items.Add(ResourceStrings.GetString(""))
        ComboBoxNLine2Provider.Items.Clear()
        ComboBoxNLine2Provider.Items.Add(ProviderChoose)
        ComboBoxNLine2Provider.Items.Add(ResourceStrings.GetString(""))
        ComboBoxNLine2Provider.Items.Add(ResourceStrings.GetString(""))
        ComboBoxNLine2Provider.Items.Add(ResourceStrings.GetString(""))
        ComboBoxNLine2Provider.Items.Add(ResourceStrings.GetString(""))
        ComboBoxNLine2Provider.Items.Add(ResourceStrings.GetString(""))
        ComboBoxNLine2Provider.Items.Add(ResourceStrings.GetString(""))
        ComboBoxNLine2Provider.Items.Add(ResourceStrings.GetString(""))
        ComboBoxNLine2Provider.Items.Add(ResourceStrings.GetString(""))
        ComboBoxNLine2Provider.Items.Add(ResourceStrings.GetString(""))
        ComboBoxNLine2Provider.Items.Add(ResourceStrings.GetString(""))
        ComboBoxNLine2Provider.Items.Add(ResourceStrings.GetString(""))
        ComboBoxNLine2Provider.Items.Add(ResourceStrings.GetString(""))
        ComboBoxNLine2Provider.Items.Add(ResourceStrings.GetString(""))
        ComboBoxNLine2Provider.Items.Add(ResourceStrings.GetString(""))
        ComboBoxNLine2Provider.Items.Add(ResourceStrings.GetString(""))
        ComboBoxNLine2Provider.Items.Add(ResourceStrings.GetString(""))
        ComboBoxNLine2Provider.Items.Add(ResourceStrings.GetString(""))
        ComboBoxNLine2Provider.Items.Add(ResourceStrings.GetString(""))
        ComboBoxNLine2Provider.Items.Add(ResourceStrings.GetString(""))
        ComboBoxNLine2Provider.Items.Add(ResourceStrings.GetString(""))
        ComboBoxNLine2Provider.Items.Add(ResourceStrings.GetString(""))
        ComboBoxNLine2Provider.Items.Add(ResourceStrings.GetString(""))
        ComboBoxNLine2Provider.Items.Add(ResourceStrings.GetString(""))
        ComboBoxNLine2Provider.Items.Add(ResourceStrings.GetString(""))
        ComboBoxNLine2Provider.Items.Add(ResourceStrings.GetString(""))
        ComboBoxNLine2Provider.Items.Add(ResourceStrings.GetString(""))
        ComboBoxNLine2Provider.Items.Add(ResourceStrings.GetString(""))
        ComboBoxNLine2Provider.Items.Add(ResourceStrings.GetString(""))
        ComboBoxNLine2Provider.Items.Add(ResourceStrings.GetString(""))
        ComboBoxNLine2Provider.Items.Add(ResourceStrings.GetString(""))
        ComboBoxNLine2Provider.Items.Add(ResourceStrings.GetString(""))
        ComboBoxNLine2Provider.Items.Add(ResourceStrings.GetString(""))
        ComboBoxNLine2Provider.Items.Add(ResourceStrings.GetString(""))
        ComboBoxNLine2Provider.Items.Add(ResourceStrings.GetString(""))
        ComboBoxNLine2Provider.Items.Add(ResourceStrings.GetString(""))
        ComboBoxNLine2Provider.Items.Add(ResourceStrings.GetString(""))
        ComboBoxNLine2Provider.Items.Add(ResourceStrings.GetString(""))
        ComboBoxNLine2Provider.Items.Add(ResourceStrings.GetString(""))
        ComboBoxNLine2Provider.Items.Add(ResourceStrings.GetString(""))
        ComboBoxNLine2Provider.Items.Add(ResourceStrings.GetString(""))
        ComboBoxNLine2Provider.Items.Add(ResourceStrings.GetString(""))
        ' Both provider selections are set after both lists are complete. For example, an
        ' IndexProvider2 of 41 selects the last entry, and 42 throws.
        ComboBoxNLine1Provider.SelectedIndex = IndexProvider1
        ComboBoxNLine2Provider.SelectedIndex = IndexProvider2
        Return True
    End Function
#End Region

#Region "Pings"
    ''' <summary>
    ''' Starts one ping attempt and returns True immediately; the reply arrives later in
    ''' OnPingCompleted. The function has no declared return type, so True comes back as Object.
    ''' </summary>
    Public Function PingHost(ByVal Host As String)
        ' mTry counts calls to this method. Nothing here resets it, so the count grows across
        ' every attempt until other code clears it.
        mTry += 1
        ' Disposes the Ping from the previous call before replacing it. The previous instance's
        ' reply is no longer routed to OnPingCompleted once mPing points at the new object.
        If mPing IsNot Nothing Then mPing.Dispose()
        mPing = New Ping
        ' A new 16-byte GUID is generated for every attempt and passed as the userState of
        ' SendAsync, which returns it as e.UserState in the completion event; the handler below
        ' does not compare it.
        mUserToken = Guid.NewGuid.ToByteArray
        ' Timeout in milliseconds. A host that does not answer within 1.5 seconds completes with a
        ' non-success status such as TimedOut rather than an exception.
        mTimeOut = 1500
        mHost = Host
        ' SendAsync raises PingCompleted through the synchronization context captured at this
        ' call. When called from the UI thread, the handler runs on the UI thread and can touch
        ' form state directly.
        mPing.SendAsync(mHost, mTimeOut, mUserToken)
        ' Each attempt advances the status bar by 10. The bar's Value setter rejects values above
        ' its Maximum, so callers must limit how many attempts run before the bar is reset; with a
        ' Maximum of 100, that allows ten attempts.
        ToolStripProgressBar.Value += 10
        Return True
    End Function
#End Region

    ''' <summary>
    ''' Turns the reply into two form fields. mSuccess is True only when the status is Success, and
    ''' mIP holds either the replying address as text or the name of the failure status. Callers
    ''' must check mSuccess before treating mIP as an address.
    ''' </summary>
    Private Sub OnPingCompleted(ByVal sender As Object, ByVal e As PingCompletedEventArgs) Handles mPing.PingCompleted
        ' Starts with a resource string so that s always has a value, although each branch of the
        ' Select below overwrites it before mIP is set.
        Dim s As String = ResourceStrings.GetString("")
        ' e.Reply is Nothing when the request failed with an error or was cancelled. Reading
        ' Status on it then throws NullReferenceException, which the Catch below handles.
        Dim myReply As PingReply = e.Reply
        Try
            Select Case myReply.Status
                Case IPStatus.Success
                    ' On success the reply's address becomes the stored text.
                    s = myReply.Address.ToString
                    Exit Select
                Case Else
                    ' For any other status, the enum member's name is stored (for example
                    ' "TimedOut"), so mIP then holds a word, not an address.
                    s = myReply.Status.ToString
                    Exit Select
            End Select
            ' Set from the same status that chose s, so mSuccess and mIP always describe the same
            ' reply when this block completes.
            mSuccess = (myReply.Status = IPStatus.Success)
            ' Written only on the normal path; if an exception occurs first, mIP keeps whatever
            ' value it had before.
            mIP = s
        Catch ex As Exception
            ' Any failure while reading the reply, including a missing reply, is recorded only as
            ' an unsuccessful attempt; mIP is left unchanged and no error text is kept.
            mSuccess = False
        End Try
    End Sub

End Class
