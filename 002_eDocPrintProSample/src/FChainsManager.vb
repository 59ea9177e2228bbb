' Edits the processing chains held by ChMan through a form. Get reloads the settings and fills the
' chain and plugin lists. Selecting a chain shows its name, description, delete flag and plugin
' ticks. The other buttons and ticks change the manager in memory until Set writes the settings
' back. ChMan must be assigned before any handler runs, and list position i is taken as manager
' chain i, an order that Get sets up and that add, rename and delete keep.
Option Strict Off
Option Explicit On


Partial Friend Class FChainsManager
	Inherits System.Windows.Forms.Form
	
	Public ChMan As EDocPort.ChainsManager
	
	
	Private Sub BChAdd_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles BChAdd.Click
		
		ChMan.CreateChain(TChName.Text, TChDesc.Text)
		
		ListChains.Items.Add(TChName.Text)
		
		' Setting Text selects the matching item, which raises SelectedIndexChanged and reloads
		' the fields from the manager for the new chain.
		ListChains.Text = TChName.Text
		
	End Sub
	
	
	
	
	Private Sub BChDesc_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles BChDesc.Click
		
		If ListChains.SelectedIndex >= 0 Then
			
			ChMan.SetChainDescription(ListChains.Text, TChDesc.Text)
			
		End If
		
	End Sub
	
	
	
	
	Private Sub BChGet_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles BChGet.Click
		
		' Both lists and both text boxes are cleared before reloading so nothing from the earlier
		' settings stays on screen.
		ListChains.Items.Clear()
		
		ListPlgs.Items.Clear()
		
		TChName.Text = ""
		
		TChDesc.Text = ""
		
		ChMan.ReadSettings()
		
		' With no chains the upper bound is -1 and the loop does not run.
		For i As Short = 0 To ChMan.GetChainsCount() - 1
			
			ListChains.Items.Add(ChMan.GetChainName(i))
			
		Next 
		
		For i As Short = 0 To ChMan.GetPluginsCount() - 1
			
			ListPlgs.Items.Add(ChMan.GetPluginName(i))
			
		Next 
		
	End Sub
	
	
	
	
	Private Sub BChRen_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles BChRen.Click
		
		If ListChains.SelectedIndex >= 0 Then
			
			ChMan.RenameChain(ListChains.Text, TChName.Text)
			
			' The item is replaced in place so the selection and the order keep matching the
			' manager.
			Microsoft.VisualBasic.Compatibility.VB6.Support.SetItemString(ListChains, ListChains.SelectedIndex, TChName.Text)
			
		End If
		
	End Sub
	
	
	
	
	Private Sub BChSet_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles BChSet.Click
		
		ChMan.WriteSettings()
		
	End Sub
	
	
	
	
	Private Sub CBChDel_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles CBChDel.Click
		
		If ListChains.SelectedIndex >= 0 Then
			
			ChMan.DeleteChain(ListChains.Text)
			
			' The name was read from ListChains.Text before this removal, which changes the
			' selection.
			ListChains.Items.RemoveAt(ListChains.SelectedIndex)
			
			TChName.Text = ""
			
			TChDesc.Text = ""
			
		End If
		
	End Sub
	
	Private Sub ChDelDoc_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ChDelDoc.CheckStateChanged
		
		If ListChains.SelectedIndex >= 0 Then
			
			' CShort turns the check state into 0 for unchecked, 1 for checked and 2 for
			' indeterminate; the ask-for-chain box is sent along here too.
			ChMan.SetChainDeleteDocumentAfterProcessing(ListChains.Text, CShort(ChDelDoc.CheckState))
			
			ChMan.SetAskForPluginsChain(CShort(ChAskChain.CheckState))
			
		End If
		
	End Sub
	
	
	Private Sub ListChains_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ListChains.SelectedIndexChanged
		
		If ListChains.SelectedIndex >= 0 Then
			
			TChName.Text = ChMan.GetChainName(CShort(ListChains.SelectedIndex))
			
			TChDesc.Text = ChMan.GetChainDescription(TChName.Text)
			
			' Only the return value is used here: 0 leaves the box unchecked, and any other value
			' checks it.
			If ChMan.SetChainDeleteDocumentAfterProcessing(TChName.Text, -1) = 0 Then
				' Setting CheckState raises CheckStateChanged, which passes the same value back to
				' the manager.
				ChDelDoc.CheckState = System.Windows.Forms.CheckState.Unchecked
			Else
				ChDelDoc.CheckState = System.Windows.Forms.CheckState.Checked
			End If
			
			' Filling the list for the picked chain must not reach the manager as the user's ticks do.
			RemoveHandler ListPlgs.ItemCheck, AddressOf ListPlgs_ItemCheck
			
			' Clearing every tick first keeps plugins of the earlier chain from staying checked.
			For j As Short = 0 To ListPlgs.Items.Count - 1
				ListPlgs.SetItemChecked(j, False)
			Next 
			
			' Plugins are matched by name, so a chain plugin with no entry in the list is simply
			' not ticked.
			For i As Short = 0 To ChMan.GetChainPluginsCount(TChName.Text) - 1
				
				For j As Short = 0 To ListPlgs.Items.Count - 1
					
					If Microsoft.VisualBasic.Compatibility.VB6.Support.GetItemString(ListPlgs, j) = ChMan.GetChainPluginName(TChName.Text, i) Then
						
						ListPlgs.SetItemChecked(j, True)
						
					End If
					
				Next 
				
			Next 
			
			AddHandler ListPlgs.ItemCheck, AddressOf ListPlgs_ItemCheck
			
		End If
		
	End Sub
	
	
	
	Private Sub ListPlgs_ItemCheck(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.ItemCheckEventArgs) Handles ListPlgs.ItemCheck
		
		If ListChains.SelectedIndex >= 0 Then
			
			' ItemCheck fires before the box changes, so NewValue gives the state being set, not
			' the current one.
			If eventArgs.NewValue = System.Windows.Forms.CheckState.Checked Then
				
				ChMan.AppendChainPlugin(TChName.Text, Microsoft.VisualBasic.Compatibility.VB6.Support.GetItemString(ListPlgs, eventArgs.Index))
				
			Else
				
				ChMan.RemoveChainPlugin(TChName.Text, Microsoft.VisualBasic.Compatibility.VB6.Support.GetItemString(ListPlgs, eventArgs.Index))
				
			End If
			
		End If
		
	End Sub
	
	
End Class
