Imports System.Windows.Forms
Imports System.Drawing.Drawing2D
Imports System.Drawing
Imports System.Runtime.InteropServices

Module ModImageFunctions

	''' <summary>
	''' Area-averaging resize: each target pixel is the weighted mean of every source pixel its
	''' footprint covers. Width and height must be positive or the Bitmap constructor throws.
	''' </summary>
	Public Function myTrueResize(ByRef OldImage As Bitmap, ByVal width As Integer, ByVal height As Integer,
	  ByRef myProgressBar As ProgressBar) As Image

		Dim NewImage As Bitmap
		Dim NewWidth As Integer
		Dim NewHeight As Integer
		Dim WidthFactor As Single
		Dim HeightFactor As Single
		Dim OldX1 As Double
		Dim OldX2 As Double
		Dim OldY1 As Double
		Dim OldY2 As Double
		Dim PosX As Double
		Dim PosY As Double
		Dim XX As Integer
		Dim XX1 As Integer
		Dim XX2 As Integer
		Dim YY As Integer
		Dim YY1 As Integer
		Dim YY2 As Integer
		Dim I As Integer
		Dim I1 As Integer
		Dim APixel As Color
		Dim WeightFactorX As Double
		Dim WeightFactorY As Double
		Dim ApertureRed As Double
		Dim ApertureBlue As Double
		Dim ApertureGreen As Double

		With OldImage

			NewWidth = width
			NewHeight = height

			' We create a new bitmap that will store the resized image.

			NewImage = New Bitmap(NewWidth, NewHeight, If((.PixelFormat And System.Drawing.Imaging.PixelFormat.Indexed) <> 0, System.Drawing.Imaging.PixelFormat.Format32bppArgb, .PixelFormat))

			' We calculate the two parameters needed for the resampling process, which 
			' are the width and height ratios of the source and target images.

			WidthFactor = .Width / NewImage.Width
			' These factors are source pixels per target pixel, for example 10 to 4 wide gives
			' 2.5.
			HeightFactor = .Height / NewImage.Height

			'*** Perform True Resize ***

			myProgressBar.Value = 1
			myProgressBar.Maximum = NewHeight
			myProgressBar.Minimum = 0

			' Now we loop through every pixel in the target (resized) image.

			For YY1 = 0 To NewHeight - 1
				' For each pixel in the new image we find out the corresponding
				' coordinates in the original image. Any non-integer coordinate
				' then represents partial coverage from the contributing neighboring
				' pixels.

				OldY1 = (YY1) * HeightFactor
				OldY2 = (YY1 + 1) * HeightFactor

				' We convert the above coordinates to integer values in order to use
				' these values in sub-loops below.

				YY = Math.Floor(OldY1)

				I1 = Math.Floor(OldY2)

				For XX1 = 0 To NewWidth - 1

					' We do the same here for all pixels along the x-axis.

					OldX1 = (XX1) * WidthFactor
					OldX2 = (XX1 + 1) * WidthFactor

					' For 10 to 4 wide, target x 1 spans source 2.5 to 5.0. The weights are 0.2
					' for x 2, 0.4 for x 3 and x 4, and 0 for x 5, summing to 1.
					XX = Math.Floor(OldX1)
					I = Math.Floor(OldX2)

					ApertureRed = 0 : ApertureGreen = 0 : ApertureBlue = 0

					PosY = YY
					For YY2 = YY To I1
						' On the last row or column the far edge equals the image size, so this
						' stops before GetPixel goes out of range.
						If YY2 = .Height Then Exit For

						PosX = XX
						For XX2 = XX To I
							If XX2 = .Width Then Exit For

							' The footprint lies inside one source pixel, which happens when
							' enlarging, so that pixel takes the whole weight of 1.
							If XX = I Then

								WeightFactorX = (OldX2 - OldX1) / WidthFactor

							Else

								If XX2 = I Then
									WeightFactorX = (OldX2 - PosX) / WidthFactor
								ElseIf XX2 = XX Then
									WeightFactorX = (1 - (OldX1 - PosX)) / WidthFactor
								Else
									WeightFactorX = 1 / WidthFactor
								End If

							End If

							If YY = I1 Then

								WeightFactorY = (OldY2 - OldY1) / HeightFactor

							Else

								If YY2 = I1 Then
									WeightFactorY = (OldY2 - PosY) / HeightFactor
								ElseIf YY2 = YY Then
									WeightFactorY = (1 - (OldY1 - PosY)) / HeightFactor
								Else
									WeightFactorY = 1 / HeightFactor
								End If

							End If

							APixel = .GetPixel(XX2, YY2)

							ApertureRed += APixel.R * WeightFactorX * WeightFactorY
							ApertureGreen += APixel.G * WeightFactorX * WeightFactorY
							ApertureBlue += APixel.B * WeightFactorX * WeightFactorY

							If PosX + 1 > OldX2 Then PosX = OldX2 Else PosX += 1
						Next

						If PosY + 1 > OldY2 Then PosY = OldY2 Else PosY += 1

						' DoEvents lets the cancel button run and set the progress bar's Tag
						' during the loop.
						Application.DoEvents()
					Next

					' Floating-point error can push a sum of weights slightly above 1; FromArgb
					' throws on values over 255.
					If ApertureRed > 255 Then ApertureRed = 255
					If ApertureGreen > 255 Then ApertureGreen = 255
					If ApertureBlue > 255 Then ApertureBlue = 255

					' Only R, G and B are carried over, so output pixels are opaque.
					NewImage.SetPixel(XX1, YY1, Color.FromArgb(CInt(ApertureRed), CInt(ApertureGreen), CInt(ApertureBlue)))

				Next

				myProgressBar.PerformStep()
				' Cancelling is checked once per finished row; the rows after it are returned as
				' the new bitmap left them.
				If myProgressBar.Tag = DialogResult.Cancel Then
					Exit For
				End If
			Next
		End With

		' We set the value of the resizer image as this new image

		Return NewImage

	End Function

	''' <summary>
	''' Nearest-neighbour resize: each target pixel copies one source pixel. For 10 to 4 wide,
	''' target x 0 to 3 read source x 0, 2, 5 and 7.
	''' </summary>
	Public Function myLowResize(ByRef OldImage As Bitmap, ByVal width As Integer, ByVal height As Integer) As Image

		Dim NewImage As Bitmap
		Dim NewWidth As Integer
		Dim NewHeight As Integer
		Dim WidthFactor As Single
		Dim HeightFactor As Single
		Dim LoopX As Integer
		Dim LoopY As Integer
		Dim XupperBound As Integer
		Dim YupperBound As Integer
		Dim Counter As Integer

		With OldImage

			NewWidth = width
			NewHeight = height

			'******INIT IMAGE**********************
			' We create a new bitmap that will store the resized image.
			NewImage = New Bitmap(NewWidth, NewHeight, If((.PixelFormat And System.Drawing.Imaging.PixelFormat.Indexed) <> 0, System.Drawing.Imaging.PixelFormat.Format32bppArgb, .PixelFormat))

			' We calculate the two parameters needed for the resampling process, which 
			' are the width and height ratios of the source and target images.

			WidthFactor = .Width / NewImage.Width
			HeightFactor = .Height / NewImage.Height

			XupperBound = Math.Ceiling(WidthFactor)
			YupperBound = Math.Ceiling(HeightFactor)

			Counter = 0

			Dim pixelcount = NewWidth * NewHeight

			' Now we loop through every pixel in the target (resized) image.

			For LoopY = 0 To NewHeight - 1

				For LoopX = 0 To NewWidth - 1

					NewImage.SetPixel(LoopX, LoopY,
					 .GetPixel(Math.Floor(LoopX * WidthFactor), Math.Floor(LoopY * HeightFactor)))

					Counter += 1

				Next

			Next
		End With

		Return (NewImage)

	End Function


End Module
