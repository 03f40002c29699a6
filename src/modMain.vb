Imports System.IO
Imports System.Runtime.InteropServices
Imports System.Reflection
Module modMain

	Public Enum SoundFlags
		SndSync = &H0
		'play synchronously (default)
		SndAsync = &H1
		'play asynchronously
		SndNoDefault = &H2
		'don't play default sound
		SndMemory = &H4               'lpszSoundName points to a memory file
		SndLoop = &H8                 'loop the sound until next sndPlaySound
		SndNoStop = &H10              'don't stop any currently playing sound
		SndNoWait = &H2000            'don't wait if the driver is busy
		SndAlias = &H10000
		'name is a WIN.INI [sounds] entry
		SndAliasId = &H110000
		'name is a WIN.INI [sounds] entry identifier
		SndFilename = &H20000
		'name is a file name
		SndResource = &H40004
		'name is a resource name or atom
		SndPurge = &H40
		'purge non-static events for task
		SndApplication = &H80
		'look for application specific association
	End Enum

	Structure GameStructure
		Friend CurrentBlindLevel As Integer
		Friend BlindInterval As Integer
		Friend GameStart As DateTime
		Friend RunningTime As TimeSpan
		Friend BlindsRunning As TimeSpan
		Friend Running As Boolean
		Friend PrizePool As Integer
	End Structure

	Friend Game As GameStructure

	Friend YN As Boolean

	Declare Function WCE_PlaySound Lib "CoreDll.dll" Alias "PlaySound" ( _
	   ByVal szSound As String, _
	   ByVal hMod As IntPtr, _
	   ByVal flags As Integer) As Integer

	Declare Function WCE_PlaySoundBytes Lib "CoreDll.dll" Alias "PlaySound" ( _
   ByVal szSound As Byte(), _
   ByVal hMod As IntPtr, _
   ByVal flags As Integer) As Integer

	Friend Function TimeSpanToStringMS(ByVal TS As TimeSpan) As String
		' Minutes count in full, hours and days included, so 1h05m30s shows "65:30".
		TimeSpanToStringMS = Fix(TS.TotalMinutes).ToString("00") & ":" & TS.Seconds.ToString("00")
	End Function

	Public Sub PlayWav(ByVal fileName As String)

		' Sound files are looked up in the folder holding the program's first module.
		fileName = Path.GetDirectoryName(Assembly.GetExecutingAssembly().GetModules()(0).FullyQualifiedName) & "\" & fileName
		' Async returns at once while the sound plays; the result is ignored.
		WCE_PlaySound(fileName, IntPtr.Zero, SoundFlags.SndFilename Or SoundFlags.SndAsync)
	End Sub

	Public Function Confirmed() As Boolean
		Dim F As New frmConfirm
		' A dialog closed without Yes or No leaves YN False, so it counts as No.
		YN = False
		F.ShowDialog()
		F.Dispose()
		Confirmed = YN
	End Function

End Module
