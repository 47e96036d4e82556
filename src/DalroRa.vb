' When clicked, this fixed-size control opens an fCalendario form, copies the shared gsData string
' into mData, which the read-only Data property exposes, and raises its own Click event only when
' that string is non-empty. Its size stays at 285 by 285 twips.
Imports System.ComponentModel
Imports System.Runtime.InteropServices
Imports VBLibrary
Imports VBLibrary.Events
Imports VBLibrary.VB6Methods
<ProgId("DalroRa77.DalroRa"), VB6ObjectAttribute("DalroRa77.DalroRa")> _
<ToolboxItem(True)> _
Partial Public Class DalroRa
	Inherits VB6UserControl
	Public Event Click As VB6EventHandler
	
	Dim mPosicao As Short
	Dim mData As String = ""
	Dim mIndDia As Short
	Dim mOffSet As Short
	Dim mDiasMes As Short
	Dim mCorAnt As Integer
	Dim mDia As Short
	Dim mMes As Short
	Dim mAno As Short
	
	Dim fCalend As fCalendario
	
	<DebuggerNonUserCode()> _
	Public Sub New()
		MyBase.New()
		InitializeComponents()
	End Sub
	
	<DebuggerNonUserCode()> _
	Protected Overrides Sub InitializeComponents()
		ObjectIsInitializing = True
		InitializeComponent()
		ObjectIsInitializing = False
	End Sub
	
	<Browsable(False)> _
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
	Public ReadOnly Property Data As String
		Get
			Data = mData
		End Get
	End Property
	
	
	Private Sub UserControl_Click() Handles MyBase.Click
		fCalend = New fCalendario
		Load6(fCalend)
		fCalend.Exibe()
		DoEvents6()
		' The date comes from the module-wide gsData, which every DalroRa instance shares.
		mData = DalroRaLib.gsData
		' An empty gsData skips the Click event, but mData has already been overwritten, so Data
		' then returns an empty string even after an earlier value.
		If mData <> "" Then
			VB6EventDispatcher.Raise(Me, "Click")
		End If
	End Sub
	
	Protected Overrides Sub UserControl_Initialize_VB6()
		Application.EnableVisualStyles()
		VisualBasic6_Support.EnsureVB6LibraryInitialization()
		
		 WidthTwips = 285
		 HeightTwips = 285
		
		' Initialize calendar subform
		fCalend = New fCalendario
	End Sub
	
	Private Sub UserControl_Resize() Handles MyBase.Resize
		' Reapplying the size on every resize keeps the control square, whatever size a container
		' sets.
		WidthTwips = 285
		HeightTwips = 285
	End Sub
End Class
