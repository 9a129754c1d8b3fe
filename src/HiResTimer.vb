Option Explicit On 

Public Class HiResTimer
	Private period As Double = 0.0
	Private startTime As Double = 0
	Private timerFrequency As Double = 0.0
	Private bhasHiResCounter As Boolean = False

	'API Calls
	Private Declare Function QueryPerformanceCounter Lib "kernel32.dll" Alias "QueryPerformanceCounter" (ByRef lpPerformanceCount As LARGE_INTEGER) As Integer
	Private Declare Function QueryPerformanceFrequency Lib "kernel32.dll" Alias "QueryPerformanceFrequency" (ByRef lpFrequency As LARGE_INTEGER) As Integer

	Private Structure LARGE_INTEGER
		''' <summary>
		''' Unsigned, so a low word above 2^31 is not read as negative. Field order matches the
		''' native low-then-high layout.
		''' </summary>
		Dim lowpart As UInteger
		Dim highpart As Integer
	End Structure

	Public Sub StartTimer()
		'result code
        Dim bContinue As Long
		'get time
        Dim liHrTimer As LARGE_INTEGER
		bContinue = QueryPerformanceCounter(liHrTimer)
		'save to start time
		startTime = liHrTimer.lowpart
		' The high part is scaled by 2^32 and added to the low part, rebuilding the 64-bit count;
		' e.g. high 1, low 5 gives 4294967301.
		startTime = startTime + (liHrTimer.highpart * 4294967296)
	End Sub

	Public Sub StopTimer()
		'to get passed time
		'result code
        Dim bContinue As Long
		'get current time
        Dim liHrTimerEnd As LARGE_INTEGER
		bContinue = QueryPerformanceCounter(liHrTimerEnd)
		'convert
		Dim endTime As Double
		endTime = liHrTimerEnd.lowpart
		endTime = endTime + (liHrTimerEnd.highpart * 4294967296)
		'sub for period
		period = endTime - startTime
	End Sub

	Public ReadOnly Property HasHiResCounter() As Boolean
		Get
			Return bhasHiResCounter
		End Get
	End Property
	Public ReadOnly Property ElapsedTime() As Double
		Get
			' Without a counter the frequency stays 0, so this yields NaN or infinity rather than
			' throwing.
			Return period / timerFrequency
		End Get
	End Property
	Public ReadOnly Property Frequency() As Double
		Get
			Return timerFrequency
		End Get
	End Property

	Public Sub New()
		'result code
		Dim bContinue As Long
		'get frequency
        Dim liHrFrequency As LARGE_INTEGER
		bContinue = QueryPerformanceFrequency(liHrFrequency)
		'set flag denoting we can use perfomance counters
		If (bContinue <> 0) Then
			' Only set when the frequency query returns nonzero.
			bhasHiResCounter = True
			'convert and set frequency
			timerFrequency = liHrFrequency.lowpart
			timerFrequency = timerFrequency + (liHrFrequency.highpart * 4294967296)
		End If
	End Sub
End Class
