''' <summary>
''' Supplies random-number and shuffling helpers, plus a formatter that turns milliseconds into
''' readable text. RandomInt32Between draws four bytes from a cryptographic generator that is
''' created on first use and kept in a shared field for later calls. RandomizeList relies on it to
''' swap each list slot with a randomly chosen slot. Melangeur shuffles in the same way with one
''' shared System.Random, either as a random comparer, as a list swap, or as an in-place array
''' shuffle that walks down from the last index. ConvertMilliSecondeToString starts from the largest
''' nonzero unit and prints each smaller unit after it.
''' </summary>
Public NotInheritable Class Commun
   Private Shared m_randomNumberGenerator As System.Security.Cryptography.RNGCryptoServiceProvider

   ''' <summary>
   ''' VB array bounds name the last index rather than the size, so length - 1 gives exactly length
   ''' elements, and a length of 0 gives an empty array.
   ''' </summary>
   Public Shared Function CreateArray(Of T)(ByVal length As Integer) As T()
      Return New T(length - 1) {}
   End Function

   Public Shared ReadOnly Property RandomInt32Between(ByVal startNumber As Integer, ByVal stopNumber As Integer) As Integer
      Get
         Dim random As UInteger
         Dim randomBytes As Byte() = CreateArray(Of Byte)(4)
         If (m_randomNumberGenerator Is Nothing) Then
            m_randomNumberGenerator = New System.Security.Cryptography.RNGCryptoServiceProvider
         End If

         m_randomNumberGenerator.GetBytes(randomBytes)
         ' The four bytes are read as one unsigned value from 0 to UInt32.MaxValue. For example,
         ' with a range of 0 to 9 the fraction is scaled by 10 and floored to a number from 0 to
         ' 9.
         random = System.BitConverter.ToUInt32(randomBytes, 0)
         ' The / operator divides as Double; dividing by MaxValue + 1 keeps the fraction below 1,
         ' so Math.Floor gives each number from startNumber to stopNumber inclusive an equal share.
         RandomInt32Between = Convert.ToInt32(Math.Floor((random / (System.UInt32.MaxValue + 1.0)) * (stopNumber - startNumber + 1)) + startNumber)
      End Get
   End Property


   Public Shared Sub RandomizeList(ByVal source As List(Of Integer()))
      Dim I As Integer, swapPos As Integer, temp As Integer()
      For I = 0 To (source.Count - 1)
         ' A slot may swap with any position, earlier ones included. A list with zero elements
         ' skips the loop.
         swapPos = RandomInt32Between(0, source.Count - 1)
         If I <> swapPos Then
            temp = source(I)
            source(I) = source(swapPos)
            source(swapPos) = temp
         End If
      Next
   End Sub


	Public Shared Function ConvertMilliSecondeToString(ByVal TempsEnMilliSeconde As Double) As String
		Try
			Dim Temps As TimeSpan = TimeSpan.FromMilliseconds(TempsEnMilliSeconde)

			' Units below the first nonzero one still print even when they are zero. For example,
			' 90061000 ms gives "1j 1h 1min 1s", and 3600000 ms gives "1h 0min 0s".
			If Temps.Days > 0 Then
				Return String.Format("{0}j {1}h {2}min {3}s", Temps.Days, Temps.Hours, Temps.Minutes, Temps.Seconds)
			ElseIf Temps.Hours > 0 Then
				Return String.Format("{0}h {1}min {2}s", Temps.Hours, Temps.Minutes, Temps.Seconds)
			ElseIf Temps.Minutes > 0 Then
				Return String.Format("{0}min {1}s", Temps.Minutes, Temps.Seconds)
			ElseIf Temps.Seconds > 0 Then
				Return String.Format("{0}s", Temps.Seconds)
			Else
				Return String.Format("{0}ms", Temps.Milliseconds)
			End If
		Catch ex As Exception
			' Any failure, such as TimeSpan.FromMilliseconds rejecting an overflowing or NaN
			' value, is rethrown with the original kept as the inner exception.
			Throw New Exception("Erreur la conversion jj:hh:mm:ss", ex)
		End Try
	End Function
End Class

Public Class Melangeur
Implements IComparer

   Private Shared ReadOnly rnd As Random = New Random

   Public Function Compare(ByVal x As Object, ByVal y As Object) As Integer Implements System.Collections.IComparer.Compare
		If Object.Equals(x, y) Then
			Return 0
		Else
			' Random.Next excludes 2, so unequal items compare as -1, 0 or 1 at random.
			Return rnd.Next(-1, 2)
		End If
   End Function

   Public Shared Sub RandomList(ByVal source As List(Of Object()))
		Dim I As Integer, swapPos As Integer, temp As Object()
		For I = 0 To (source.Count - 1)
			' Next(0, Count) yields 0 to Count - 1, the same range RandomizeList uses.
			swapPos = rnd.Next(0, source.Count)
			If I <> swapPos Then
				temp = source(I)
				source(I) = source(swapPos)
				source(swapPos) = temp
			End If
		Next
   End Sub

   Public Sub FisherYates(ByVal ary As Integer())
      For i As Integer = ary.Length - 1 To 0 Step -1
         ' Random.Next excludes its upper bound, so i + 1 lets swapPos equal i and an element may
         ' stay in place. An empty array skips the loop.
         Dim swapPos As Integer = rnd.Next(0, i + 1)
         Dim temp As Integer = ary(i)
         ary(i) = ary(swapPos)
         ary(swapPos) = temp
      Next
   End Sub

End Class
