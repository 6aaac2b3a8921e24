''' <summary>
''' The ComClass attribute ties the three GUID constants below to the COM class, its interface and
''' its events interface, so COM clients can create this class and call its public members.
''' </summary>
<ComClass( _
 ScreenSnaperWrapper.ClassId, _
 ScreenSnaperWrapper.InterfaceId, _
 ScreenSnaperWrapper.EventsId)> _
Public Class ScreenSnaperWrapper

#Region "COM Class GUIDs"

	' These  GUIDs provide the COM identity for this class and its COM interfaces.
	' If you change them, existing clients will no longer be able to access the class.
	Public Const ClassId As String = "ed869c00-5e06-493c-9bc8-93d77c28195b"
	Public Const InterfaceId As String = "eaf8557c-94a2-4732-8b0b-de87afbdeb1e"
	Public Const EventsId As String = "3089529a-6501-428e-bd94-9be14faf7521"

#End Region

	' A creatable COM class must have a Public Sub New()
	' with no parameters.
	Public Sub New()
		MyBase.New()
	End Sub

#Region "Snap Modes Enumeration"

	''' <summary>
	''' Members take the default values 0 and 1; GetSnap treats any other value cast to this type as
	''' unknown and returns False.
	''' </summary>
	Public Enum eSnapMode
		ToClipBoard
		ToImage
	End Enum

#End Region

#Region "Public Interface"

	''' <summary>
	''' Asks ScreenSnaperHelper.GetSnapType for a GDI bitmap handle, hands it to the delivery
	''' routine that SnapMode picks, and returns True only when both steps succeed; any exception is
	''' caught and reported as False, never rethrown.
	''' </summary>
	Public Function GetSnap(ByVal SnapType As Integer, ByVal SnapMode As eSnapMode) As Boolean
		Dim bResult As Boolean = True
		Dim hBitmap As IntPtr = IntPtr.Zero
		Try

			hBitmap = ScreenSnaperHelper.GetSnapType(SnapType)
			' A zero handle means nothing was captured, so neither delivery routine runs.
			If Not Equals(hBitmap, IntPtr.Zero) Then
				Select Case SnapMode
					Case eSnapMode.ToClipBoard
						bResult = SnapToClipboard(hBitmap)
					Case eSnapMode.ToImage
						bResult = SnapToImage(hBitmap)
					Case Else
						bResult = False
				End Select
			Else
				bResult = False
			End If
			
		Catch ex As Exception
			bResult = False
		Finally
			' The handle is released here on every path, after any delivery routine has already
			' built its Image from it, so callers never own or free it.
			If Not Equals(hBitmap, IntPtr.Zero) Then
				ScreenSnaperHelper.DeleteObject(hBitmap)
			End If
		End Try

		Return bResult
	End Function

#End Region

#Region "Implementation"

	''' <summary>
	''' Passing True to SetDataObject keeps the image on the clipboard after this application exits;
	''' a busy clipboard or a non-STA calling thread throws, which ends as False.
	''' </summary>
	Private Function SnapToClipboard(ByRef hBitmap As IntPtr) As Boolean
		' Copy the captured image to the clipboard.
		Dim bResult As Boolean = True
		Try

			' Put the captured image into the system Clipboard.
			Using img As Image = Image.FromHbitmap(hBitmap)
				Clipboard.SetDataObject(img, True)
			End Using

		Catch ex As Exception
			bResult = False
		End Try

		Return bResult
	End Function

	Private Function SnapToImage(ByRef hBitmap As IntPtr) As Boolean
		' Save the captured image to a file on disk.
		Dim bResult As Boolean = True
		Dim dfDialog As SaveFileDialog = Nothing
		Try
			dfDialog = New SaveFileDialog()
			With dfDialog
				.Title = "Save Snap To Image"
				.OverwritePrompt = True
				.FilterIndex = 1
				.FileName = "Image"
				.DefaultExt = "bmp"
				' Filter entries come in description and pattern pairs; with FilterIndex 1 and
				' DefaultExt bmp, typing just Image saves Image.bmp.
				.Filter = "Bitmap Image (*.bmp)|*.bmp|Enhanced Metafile (*.emf)|*.emf|" & _
					"Graphics Interchange Format (*.gif)|*.gif|Joint Photographic Experts Group (*.jpg)|" & _
					"*.jpg|Portable Network Graphics (*.png)|*.png|Tag Image File Format (*.tif)|*.tif" & _
					"|Windows Metafile (*.wmf)|*.wmf"
			End With

			' Cancelling the dialog returns False without writing anything; the saved format comes
			' from the chosen name's extension, not from the selected filter.
			If (dfDialog.ShowDialog() = DialogResult.OK) Then
				' Save the captured image to file...
				Using img As Image = Image.FromHbitmap(hBitmap)
					img.Save(dfDialog.FileName, GetImageFormat(dfDialog.FileName))
				End Using
			Else
				bResult = False
			End If
		Catch ex As Exception
			bResult = False
		Finally
			If dfDialog IsNot Nothing Then
				dfDialog.Dispose()
				dfDialog = Nothing
			End If
		End Try

		Return bResult
	End Function

	''' <summary>
	''' Lowercases first so Shot.JPG matches .jpg; any other extension, including .png, .jpeg and
	''' .tiff, keeps the Png default, so Shot.jpeg is written as PNG data.
	''' </summary>
	Private Function GetImageFormat(ByVal FileName As String) As Imaging.ImageFormat
		' Get the correct Imaging.ImageFormat value based on the specified file name.
		Dim imgFormat As Imaging.ImageFormat = Imaging.ImageFormat.Png

		FileName = FileName.ToLower()

		With FileName
			' Check for .bmp extension...
			If .EndsWith(".bmp") Then
				imgFormat = Imaging.ImageFormat.Bmp
				' Check for .emf extension...
			ElseIf .EndsWith(".emf") Then
				imgFormat = Imaging.ImageFormat.Emf
				' Check for .gif extension...
			ElseIf .EndsWith(".gif") Then
				imgFormat = Imaging.ImageFormat.Gif
				' Check for .jpg extension...
			ElseIf .EndsWith(".jpg") Then
				imgFormat = Imaging.ImageFormat.Jpeg
				' Check for .tif extension...
			ElseIf .EndsWith(".tif") Then
				imgFormat = Imaging.ImageFormat.Tiff
				' Check for .wmf extension...
			ElseIf .EndsWith(".wmf") Then
				imgFormat = Imaging.ImageFormat.Wmf
			End If
		End With

		Return imgFormat
	End Function

#End Region

End Class
