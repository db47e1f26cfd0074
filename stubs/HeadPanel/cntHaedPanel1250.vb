' Stand-in for cntHaedPanel1250 (cntHaedPanel1250.cntHeadPanel1250), the header panel control of
' the program's maker that no registry serves. Written from the form's calls: mcntHP_Init,
' mcntHP_NAME(0 To 9) and mcntHP_Disp.

Namespace Global.cntHaedPanel1250

    Public Class cntHeadPanel1250
        Inherits UserControl

        ''' <summary>
        ''' 0 title, 1 program id, 2 version, 3 store label, 4 store number, 5 terminal label,
        ''' 6 terminal number, 7 operator label, 8 operator code, 9 operator name.
        ''' </summary>
        Public mcntHP_NAME(9) As String

        Private mlblNAME(9) As Label

        Public Sub New()
            Dim intIdx As Integer

            Me.Size = New Size(1234, 100)
            Me.BackColor = Color.LightSteelBlue
            Me.TabStop = False

            For intIdx = 0 To 9
                mlblNAME(intIdx) = New Label
                mlblNAME(intIdx).AutoSize = False
                mlblNAME(intIdx).TextAlign = ContentAlignment.MiddleLeft
                mlblNAME(intIdx).Font = New Font("MS UI Gothic", 14.25!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
                Me.Controls.Add(mlblNAME(intIdx))
            Next

            '/* 1段目: 表題、プログラムID、バージョン */
            subLabel_Set(0, 10, 2, 700, 58)
            mlblNAME(0).Font = New Font("MS UI Gothic", 24.0!, FontStyle.Bold, GraphicsUnit.Point, CType(128, Byte))
            subLabel_Set(1, 900, 15, 150, 30)
            subLabel_Set(2, 1060, 15, 165, 30)

            '/* 2段目: 店舗、端末、担当者 */
            subLabel_Set(3, 10, 62, 110, 30)
            subLabel_Set(4, 120, 62, 90, 30)
            subLabel_Set(5, 230, 62, 110, 30)
            subLabel_Set(6, 340, 62, 90, 30)
            subLabel_Set(7, 450, 62, 90, 30)
            subLabel_Set(8, 540, 62, 90, 30)
            subLabel_Set(9, 640, 62, 585, 30)

            mcntHP_Init()
        End Sub

        Private Sub subLabel_Set(ByVal intIdx As Integer, ByVal intX As Integer, ByVal intY As Integer, ByVal intW As Integer, ByVal intH As Integer)
            mlblNAME(intIdx).Location = New Point(intX, intY)
            mlblNAME(intIdx).Size = New Size(intW, intH)
        End Sub

        ''' <summary>Clears every text and the labels showing them.</summary>
        Public Sub mcntHP_Init()
            Dim intIdx As Integer

            For intIdx = 0 To 9
                mcntHP_NAME(intIdx) = ""
            Next
            mcntHP_Disp()
        End Sub

        ''' <summary>Shows the texts held in mcntHP_NAME.</summary>
        Public Sub mcntHP_Disp()
            Dim intIdx As Integer

            For intIdx = 0 To 9
                mlblNAME(intIdx).Text = mcntHP_NAME(intIdx)
            Next
        End Sub

    End Class

End Namespace
