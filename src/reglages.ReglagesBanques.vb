Imports Microsoft.VisualBasic.FileIO
Imports System.Data.OleDb
Imports System.Runtime.InteropServices.Marshal
Imports CHEQUE_EXPRESS.reglages


Partial Public Class reglages
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Returns the stored print setting named NomParam for bank layout i. GetSetting reads it from
    ''' application "AppNames", section "nsect" followed by the bank number, key NomParam. For
    ''' example, bank 10 reads section "nsect10". When that key has never been saved, the default
    ''' string written beside it is used instead. For example, LireReglageBanque(2, "DH") returns 33
    ''' until a value is saved under nsect2/DH, and returns the saved value from then on. GetSetting
    ''' reads the current Windows user's settings, so each user keeps their own positions and starts
    ''' from these defaults.
    ''' </summary>
    Public Function LireReglageBanque(ByVal i As Int16, ByVal NomParam As String) As Int16

        ' Only 0 to 12 are handled. For any other i, no branch assigns the result and the function
        ' returns 0, the initial value of an Int16 function. A caller cannot tell this apart from
        ' a saved 0.
        Select Case i
            ' Bank 0 is also the block reached when the caller passes an Int16 that was never
            ' assigned, because a Short starts at 0 in Visual Basic. Such a call returns bank 0's
            ' values, not the 0 that an out-of-range bank number gives.
            Case 0
                ' Every bank block handles the same fifteen names, though the order of the Case
                ' lines changes from bank to bank. The order has no effect because each Case
                ' matches one exact name. A name that matches nothing returns 0, as above. A new
                ' name therefore has to be added to all thirteen blocks, or the banks without it
                ' return 0 for it.
                Select Case NomParam
                    ' Here SL1G defaults to 42 and SL1L to 79, which add up to 121. In every block
                    ' the SL1G and SL1L defaults add up to between 103 and 123. Bank 5 gives 8 +
                    ' 95 = 103 and bank 3 gives 33 + 90 = 123. The function returns each key on
                    ' its own and never checks that sum, so saving SL1G does not change SL1L.
                    Case "SL1G"
                        ' The saved text and the default both go through CType to Int16. A saved
                        ' value that is not a number raises InvalidCastException. One outside
                        ' -32768 to 32767 raises OverflowException. Nothing here catches either
                        ' exception, so it reaches the caller. The defaults all lie between 3 and
                        ' 135, so only a saved value can fail this way.
                        LireReglageBanque = CType(GetSetting("AppNames", "nsect0", "SL1G", "42"), Int16)
                    ' SL1H has only three distinct defaults across all blocks: 19 for banks 0, 5,
                    ' 7 and 9, 22 for banks 1, 2, 3, 4, 6 and 8, and 23 for banks 10, 11 and 12.
                    ' Changing the value 19 here therefore affects only bank 0, even though three
                    ' other banks use the same number.
                    Case "SL1H"
                        LireReglageBanque = CType(GetSetting("AppNames", "nsect0", "SL1H", "19"), Int16)
                    Case "SL1L"
                        LireReglageBanque = CType(GetSetting("AppNames", "nsect0", "SL1L", "79"), Int16)

                    ' SL2G defaults are 3, 4, 5 or 7. The 5 used here is shared by eight banks: 0,
                    ' 1, 2, 4, 5, 6, 7 and 9. Banks 8, 11 and 12 use 4.
                    Case "SL2G"
                        LireReglageBanque = CType(GetSetting("AppNames", "nsect0", "SL2G", "5"), Int16)
                    ' In every block the SL2H default is 6 or 7 above the SL1H default. Here it is
                    ' 26 - 19 = 7, as in bank 7. The other eleven banks have a gap of 6, for
                    ' example 29 - 23 in bank 10. Once either key is saved, nothing here keeps
                    ' that gap.
                    Case "SL2H"
                        LireReglageBanque = CType(GetSetting("AppNames", "nsect0", "SL2H", "26"), Int16)


                    ' SCG defaults all fall between 132 and 135. Banks 0 and 7 share the smallest,
                    ' 132. Banks 2, 3, 5 and 9 share the largest, 135.
                    Case "SCG"
                        LireReglageBanque = CType(GetSetting("AppNames", "nsect0", "SCG", "132"), Int16)

                    ' SCH defaults run from 29 in bank 9 to 34 in bank 2. This block's 31 is the
                    ' second smallest.
                    Case "SCH"
                        LireReglageBanque = CType(GetSetting("AppNames", "nsect0", "SCH", "31"), Int16)
                    Case "DG"
                        LireReglageBanque = CType(GetSetting("AppNames", "nsect0", "DG", "7"), Int16)
                    ' In every block except bank 2, the DH default is larger than the SCH default;
                    ' here 34 is 3 above 31. Bank 2 reverses this, with DH 33 below SCH 34. Code
                    ' that assumes DH is always the larger of the two would be wrong for that
                    ' bank.
                    Case "DH"
                        LireReglageBanque = CType(GetSetting("AppNames", "nsect0", "DH", "34"), Int16)
                    ' This block gives four keys the same default of 132: SCG, LG, DAG and SG. So
                    ' LireReglageBanque(0, "LG") and LireReglageBanque(0, "SG") both return 132
                    ' until one of them is saved. After that they are read from separate keys and
                    ' can differ.
                    Case "LG"
                        LireReglageBanque = CType(GetSetting("AppNames", "nsect0", "LG", "132"), Int16)
                    ' In every block the LH default is between 6 and 9 above the DH default; here
                    ' 40 - 34 = 6. LH defaults range from 38 in bank 9 to 43 in banks 3 and 4.
                    Case "LH"
                        LireReglageBanque = CType(GetSetting("AppNames", "nsect0", "LH", "40"), Int16)

                    Case "DAG"
                        LireReglageBanque = CType(GetSetting("AppNames", "nsect0", "DAG", "132"), Int16)
                    ' In no block is the DAH default below the LH default. DAH equals LH in banks
                    ' 3, 4, 8 and 11, at 43, 43, 42 and 42. Here DAH 45 is 5 above LH 40.
                    Case "DAH"
                        LireReglageBanque = CType(GetSetting("AppNames", "nsect0", "DAH", "45"), Int16)
                    Case "SG"
                        LireReglageBanque = CType(GetSetting("AppNames", "nsect0", "SG", "132"), Int16)
                    ' SH has the largest default of the keys ending in H in every block, since it
                    ' always exceeds DAH. Here 48 is 3 above DAH 45. SH defaults range from 47 in
                    ' bank 5 to 52 in bank 6.
                    Case "SH"
                        LireReglageBanque = CType(GetSetting("AppNames", "nsect0", "SH", "48"), Int16)

                End Select

            ' Each bank has its own section, so a value saved for one bank never changes what
            ' another bank reads. Changing a default here only affects users with no saved value
            ' for that key, because a saved value always takes precedence. A value written with
            ' SaveSetting is only seen here if it uses "AppNames", this bank's section and the
            ' exact key name.
            Case 1
                ' For example, LireReglageBanque(1, "SL1L") looks up nsect1/SL1L and, with nothing
                ' saved, returns 73. That is the second smallest SL1L default, after bank 4's 71.
                ' Saving "80" there makes this call return 80, while every other bank keeps its
                ' own value.
                Select Case NomParam
                    Case "SL1G"
                        LireReglageBanque = CType(GetSetting("AppNames", "nsect1", "SL1G", "45"), Int16)
                    Case "SL1H"
                        LireReglageBanque = CType(GetSetting("AppNames", "nsect1", "SL1H", "22"), Int16)
                    Case "SL1L"
                        LireReglageBanque = CType(GetSetting("AppNames", "nsect1", "SL1L", "73"), Int16)

                    Case "SL2G"
                        LireReglageBanque = CType(GetSetting("AppNames", "nsect1", "SL2G", "5"), Int16)
                    Case "SL2H"
                        LireReglageBanque = CType(GetSetting("AppNames", "nsect1", "SL2H", "28"), Int16)


                    ' Bank 1's DG default of 10 is the second largest of any bank, after bank 3's
                    ' 11. All other banks use 5 to 9.
                    Case "DG"
                        LireReglageBanque = CType(GetSetting("AppNames", "nsect1", "DG", "10"), Int16)
                    Case "DH"
                        LireReglageBanque = CType(GetSetting("AppNames", "nsect1", "DH", "34"), Int16)
                    Case "SCG"
                        LireReglageBanque = CType(GetSetting("AppNames", "nsect1", "SCG", "133"), Int16)
                    Case "SCH"
                        LireReglageBanque = CType(GetSetting("AppNames", "nsect1", "SCH", "32"), Int16)
                    Case "LG"
                        LireReglageBanque = CType(GetSetting("AppNames", "nsect1", "LG", "131"), Int16)
                    Case "LH"
                        LireReglageBanque = CType(GetSetting("AppNames", "nsect1", "LH", "40"), Int16)


                    ' LG and DAG share one default in eight blocks, here 131. They differ in banks
                    ' 3, 4, 5, 8 and 11, so code that reads one in place of the other gets a
                    ' different number for those banks.
                    Case "DAG"
                        LireReglageBanque = CType(GetSetting("AppNames", "nsect1", "DAG", "131"), Int16)
                    Case "DAH"
                        LireReglageBanque = CType(GetSetting("AppNames", "nsect1", "DAH", "45"), Int16)
                    Case "SG"
                        ' SG defaults range from 125 in bank 6 to 132 in banks 0 and 2, and bank
                        ' 1's 130 is shared with bank 5. In every block SG is no larger than SCG,
                        ' here 130 against 133. The two are equal only in bank 0.
                        LireReglageBanque = CType(GetSetting("AppNames", "nsect1", "SG", "130"), Int16)
                    Case "SH"
                        LireReglageBanque = CType(GetSetting("AppNames", "nsect1", "SH", "49"), Int16)

                End Select

            ' Bank 2 has the largest SCH default, 34. It is also the only block whose DH default,
            ' 33, is below SCH. For example, LireReglageBanque(2, "SCH") returns 34 until a value
            ' is saved under nsect2/SCH.
            Case 2
                Select Case NomParam
                    Case "SL1G"
                        LireReglageBanque = CType(GetSetting("AppNames", "nsect2", "SL1G", "31"), Int16)
                    Case "SL1H"
                        LireReglageBanque = CType(GetSetting("AppNames", "nsect2", "SL1H", "22"), Int16)
                    Case "SL1L"
                        LireReglageBanque = CType(GetSetting("AppNames", "nsect2", "SL1L", "88"), Int16)

                    Case "SL2G"
                        LireReglageBanque = CType(GetSetting("AppNames", "nsect2", "SL2G", "5"), Int16)
                    Case "SL2H"
                        LireReglageBanque = CType(GetSetting("AppNames", "nsect2", "SL2H", "28"), Int16)
                    Case "DG"
                        LireReglageBanque = CType(GetSetting("AppNames", "nsect2", "DG", "8"), Int16)
                    Case "DH"
                        LireReglageBanque = CType(GetSetting("AppNames", "nsect2", "DH", "33"), Int16)
                    Case "SCG"
                        LireReglageBanque = CType(GetSetting("AppNames", "nsect2", "SCG", "135"), Int16)
                    Case "SCH"
                        LireReglageBanque = CType(GetSetting("AppNames", "nsect2", "SCH", "34"), Int16)
                    Case "LG"
                        LireReglageBanque = CType(GetSetting("AppNames", "nsect2", "LG", "133"), Int16)
                    Case "LH"
                        LireReglageBanque = CType(GetSetting("AppNames", "nsect2", "LH", "42"), Int16)

                    ' Bank 2 gives LG and DAG the same default, 133. Its DAH default of 48 is the
                    ' largest of any bank; the smallest is 42, in banks 8 and 11.
                    Case "DAG"
                        LireReglageBanque = CType(GetSetting("AppNames", "nsect2", "DAG", "133"), Int16)
                    Case "DAH"
                        LireReglageBanque = CType(GetSetting("AppNames", "nsect2", "DAH", "48"), Int16)
                    Case "SG"
                        LireReglageBanque = CType(GetSetting("AppNames", "nsect2", "SG", "132"), Int16)
                    Case "SH"
                        LireReglageBanque = CType(GetSetting("AppNames", "nsect2", "SH", "51"), Int16)

                End Select
            ' Bank 3 defaults LG to 87, while most banks use 131 to 135; banks 4, 8 and 11 also
            ' use lower values (89, 94 and 95). So LG has no single shared default. Bank 3's SL2G
            ' default of 7 is the largest SL2G default of any bank.
            Case 3
                ' Bank 3 also has the largest DG default, 11. It shares the largest SCG default,
                ' 135, with banks 2, 5 and 9.
                Select Case NomParam
                    Case "SL1G"
                        LireReglageBanque = CType(GetSetting("AppNames", "nsect3", "SL1G", "33"), Int16)
                    Case "SL1H"
                        LireReglageBanque = CType(GetSetting("AppNames", "nsect3", "SL1H", "22"), Int16)
                    Case "SL1L"
                        LireReglageBanque = CType(GetSetting("AppNames", "nsect3", "SL1L", "90"), Int16)


                    Case "SL2G"
                        LireReglageBanque = CType(GetSetting("AppNames", "nsect3", "SL2G", "7"), Int16)
                    Case "SL2H"
                        LireReglageBanque = CType(GetSetting("AppNames", "nsect3", "SL2H", "28"), Int16)

                    Case "DG"
                        LireReglageBanque = CType(GetSetting("AppNames", "nsect3", "DG", "11"), Int16)
                    Case "DH"
                        LireReglageBanque = CType(GetSetting("AppNames", "nsect3", "DH", "34"), Int16)
                    Case "SCG"
                        LireReglageBanque = CType(GetSetting("AppNames", "nsect3", "SCG", "135"), Int16)
                    Case "SCH"
                        LireReglageBanque = CType(GetSetting("AppNames", "nsect3", "SCH", "32"), Int16)
                    Case "LG"
                        LireReglageBanque = CType(GetSetting("AppNames", "nsect3", "LG", "87"), Int16)
                    Case "LH"
                        LireReglageBanque = CType(GetSetting("AppNames", "nsect3", "LH", "43"), Int16)

                    ' In bank 3, DAG defaults to 135 while LG defaults to 87. That gap of 48 is
                    ' the widest LG to DAG gap of any block. LH and DAH both default to 43 here.
                    Case "DAG"
                        LireReglageBanque = CType(GetSetting("AppNames", "nsect3", "DAG", "135"), Int16)
                    Case "DAH"
                        LireReglageBanque = CType(GetSetting("AppNames", "nsect3", "DAH", "43"), Int16)
                    Case "SG"
                        LireReglageBanque = CType(GetSetting("AppNames", "nsect3", "SG", "129"), Int16)
                    Case "SH"
                        LireReglageBanque = CType(GetSetting("AppNames", "nsect3", "SH", "48"), Int16)

                End Select
            ' Bank 4 pairs the largest SL1G default, 49, with the smallest SL1L default, 71. Their
            ' sum, 120, matches banks 8 and 10.
            Case 4
                Select Case NomParam
                    Case "SL1G"
                        LireReglageBanque = CType(GetSetting("AppNames", "nsect4", "SL1G", "49"), Int16)
                    Case "SL1H"
                        LireReglageBanque = CType(GetSetting("AppNames", "nsect4", "SL1H", "22"), Int16)
                    Case "SL1L"
                        LireReglageBanque = CType(GetSetting("AppNames", "nsect4", "SL1L", "71"), Int16)


                    Case "SL2G"
                        LireReglageBanque = CType(GetSetting("AppNames", "nsect4", "SL2G", "5"), Int16)
                    Case "SL2H"
                        LireReglageBanque = CType(GetSetting("AppNames", "nsect4", "SL2H", "28"), Int16)
                    Case "DG"
                        LireReglageBanque = CType(GetSetting("AppNames", "nsect4", "DG", "8"), Int16)
                    Case "DH"
                        LireReglageBanque = CType(GetSetting("AppNames", "nsect4", "DH", "34"), Int16)
                    Case "SCG"
                        LireReglageBanque = CType(GetSetting("AppNames", "nsect4", "SCG", "134"), Int16)
                    Case "SCH"
                        LireReglageBanque = CType(GetSetting("AppNames", "nsect4", "SCH", "32"), Int16)
                    Case "LG"
                        ' This LG default of 89 sits beside a DAG of 133, a gap of 44. Outside LG,
                        ' bank 4 has the same defaults as bank 3 for SL1H, SL2H, SCH, DH, LH, DAH
                        ' and SG, but not for SL2G, where the values are 5 and 7.
                        LireReglageBanque = CType(GetSetting("AppNames", "nsect4", "LG", "89"), Int16)
                    Case "LH"
                        LireReglageBanque = CType(GetSetting("AppNames", "nsect4", "LH", "43"), Int16)

                    Case "DAG"
                        LireReglageBanque = CType(GetSetting("AppNames", "nsect4", "DAG", "133"), Int16)
                    Case "DAH"
                        LireReglageBanque = CType(GetSetting("AppNames", "nsect4", "DAH", "43"), Int16)
                    Case "SG"
                        LireReglageBanque = CType(GetSetting("AppNames", "nsect4", "SG", "129"), Int16)
                    Case "SH"
                        LireReglageBanque = CType(GetSetting("AppNames", "nsect4", "SH", "49"), Int16)

                End Select
            ' Bank 5 defaults SL1G to 8 and bank 9 defaults it to 5, while every other bank uses
            ' 30 to 49. These two banks also have the two largest SL1L defaults, 95 and 117. They
            ' share SL1H 19 and SL2H 25 as well.
            Case 5
                ' Bank 5 has the smallest SH default, 47. It shares SL2G 5, SCG 135 and DAG 135
                ' with bank 9, and its SCH of 30 is one above bank 9's 29.
                Select Case NomParam
                    Case "SL1G"
                        LireReglageBanque = CType(GetSetting("AppNames", "nsect5", "SL1G", "8"), Int16)
                    Case "SL1H"
                        LireReglageBanque = CType(GetSetting("AppNames", "nsect5", "SL1H", "19"), Int16)

                    Case "SL1L"
                        LireReglageBanque = CType(GetSetting("AppNames", "nsect5", "SL1L", "95"), Int16)


                    Case "SL2G"
                        LireReglageBanque = CType(GetSetting("AppNames", "nsect5", "SL2G", "5"), Int16)
                    Case "SL2H"
                        LireReglageBanque = CType(GetSetting("AppNames", "nsect5", "SL2H", "25"), Int16)
                    Case "SCG"
                        LireReglageBanque = CType(GetSetting("AppNames", "nsect5", "SCG", "135"), Int16)
                    Case "SCH"
                        LireReglageBanque = CType(GetSetting("AppNames", "nsect5", "SCH", "30"), Int16)
                    Case "DG"
                        LireReglageBanque = CType(GetSetting("AppNames", "nsect5", "DG", "8"), Int16)
                    Case "DH"
                        LireReglageBanque = CType(GetSetting("AppNames", "nsect5", "DH", "32"), Int16)
                    Case "LG"
                        LireReglageBanque = CType(GetSetting("AppNames", "nsect5", "LG", "132"), Int16)
                    Case "LH"
                        LireReglageBanque = CType(GetSetting("AppNames", "nsect5", "LH", "39"), Int16)

                    Case "DAG"
                        LireReglageBanque = CType(GetSetting("AppNames", "nsect5", "DAG", "135"), Int16)
                    Case "DAH"
                        LireReglageBanque = CType(GetSetting("AppNames", "nsect5", "DAH", "45"), Int16)
                    Case "SG"
                        LireReglageBanque = CType(GetSetting("AppNames", "nsect5", "SG", "130"), Int16)
                    Case "SH"
                        LireReglageBanque = CType(GetSetting("AppNames", "nsect5", "SH", "47"), Int16)

                End Select
            ' Bank 6 has the smallest SG default, 125, and the largest SH default, 52, of all
            ' thirteen banks.
            Case 6
                ' For example, LireReglageBanque(6, "SG") looks up nsect6/SG and returns 125 until
                ' something is saved there. Bank 6 is the only block whose SG default is below
                ' 127.
                Select Case NomParam
                    Case "SL1G"
                        LireReglageBanque = CType(GetSetting("AppNames", "nsect6", "SL1G", "43"), Int16)
                    Case "SL1H"
                        LireReglageBanque = CType(GetSetting("AppNames", "nsect6", "SL1H", "22"), Int16)
                    Case "SL1L"
                        LireReglageBanque = CType(GetSetting("AppNames", "nsect6", "SL1L", "79"), Int16)

                    Case "SL2G"
                        LireReglageBanque = CType(GetSetting("AppNames", "nsect6", "SL2G", "5"), Int16)
                    Case "SL2H"
                        LireReglageBanque = CType(GetSetting("AppNames", "nsect6", "SL2H", "28"), Int16)
                    Case "SCG"
                        LireReglageBanque = CType(GetSetting("AppNames", "nsect6", "SCG", "134"), Int16)
                    Case "SCH"
                        LireReglageBanque = CType(GetSetting("AppNames", "nsect6", "SCH", "33"), Int16)
                    Case "DG"
                        LireReglageBanque = CType(GetSetting("AppNames", "nsect6", "DG", "9"), Int16)
                    Case "DH"
                        LireReglageBanque = CType(GetSetting("AppNames", "nsect6", "DH", "33"), Int16)
                    Case "LG"
                        LireReglageBanque = CType(GetSetting("AppNames", "nsect6", "LG", "131"), Int16)
                    Case "LH"
                        LireReglageBanque = CType(GetSetting("AppNames", "nsect6", "LH", "41"), Int16)

                    Case "DAG"
                        LireReglageBanque = CType(GetSetting("AppNames", "nsect6", "DAG", "131"), Int16)
                    Case "DAH"
                        LireReglageBanque = CType(GetSetting("AppNames", "nsect6", "DAH", "46"), Int16)
                    Case "SG"
                        LireReglageBanque = CType(GetSetting("AppNames", "nsect6", "SG", "125"), Int16)
                    Case "SH"
                        LireReglageBanque = CType(GetSetting("AppNames", "nsect6", "SH", "52"), Int16)

                End Select
            ' Bank 7 matches bank 0 in its 7-point gap between SL2H and SL1H (26 - 19) and in SCG
            ' 132. Its SG default of 127 matches bank 8.
            Case 7
                Select Case NomParam
                    Case "SL1G"
                        LireReglageBanque = CType(GetSetting("AppNames", "nsect7", "SL1G", "38"), Int16)
                    Case "SL1H"
                        LireReglageBanque = CType(GetSetting("AppNames", "nsect7", "SL1H", "19"), Int16)
                    Case "SL1L"
                        LireReglageBanque = CType(GetSetting("AppNames", "nsect7", "SL1L", "78"), Int16)

                    Case "SL2G"
                        LireReglageBanque = CType(GetSetting("AppNames", "nsect7", "SL2G", "5"), Int16)
                    Case "SL2H"
                        LireReglageBanque = CType(GetSetting("AppNames", "nsect7", "SL2H", "26"), Int16)


                    Case "SCG"
                        LireReglageBanque = CType(GetSetting("AppNames", "nsect7", "SCG", "132"), Int16)
                    Case "SCH"
                        LireReglageBanque = CType(GetSetting("AppNames", "nsect7", "SCH", "32"), Int16)
                    Case "DG"
                        LireReglageBanque = CType(GetSetting("AppNames", "nsect7", "DG", "8"), Int16)
                    Case "DH"
                        ' Bank 7's DH default of 32 matches bank 5. Only bank 9 is lower, at 31.
                        LireReglageBanque = CType(GetSetting("AppNames", "nsect7", "DH", "32"), Int16)
                    Case "LG"
                        LireReglageBanque = CType(GetSetting("AppNames", "nsect7", "LG", "131"), Int16)
                    Case "LH"
                        LireReglageBanque = CType(GetSetting("AppNames", "nsect7", "LH", "39"), Int16)

                    Case "DAG"
                        LireReglageBanque = CType(GetSetting("AppNames", "nsect7", "DAG", "131"), Int16)
                    Case "DAH"
                        LireReglageBanque = CType(GetSetting("AppNames", "nsect7", "DAH", "44"), Int16)
                    Case "SG"
                        LireReglageBanque = CType(GetSetting("AppNames", "nsect7", "SG", "127"), Int16)
                    Case "SH"
                        LireReglageBanque = CType(GetSetting("AppNames", "nsect7", "SH", "51"), Int16)

                End Select

            ' Bank 8 is one of three banks, with 11 and 12, whose SL2G default is 4. Its DG
            ' default of 7 matches bank 0. Its DAH default equals its LH default at 42, which is
            ' the smallest DAH default and is shared with bank 11.
            Case 8
                Select Case NomParam
                    Case "SL1G"
                        LireReglageBanque = CType(GetSetting("AppNames", "nsect8", "SL1G", "31"), Int16)
                    Case "SL1H"
                        LireReglageBanque = CType(GetSetting("AppNames", "nsect8", "SL1H", "22"), Int16)
                    Case "SL1L"
                        LireReglageBanque = CType(GetSetting("AppNames", "nsect8", "SL1L", "89"), Int16)

                    Case "SL2G"
                        LireReglageBanque = CType(GetSetting("AppNames", "nsect8", "SL2G", "4"), Int16)
                    Case "SL2H"
                        LireReglageBanque = CType(GetSetting("AppNames", "nsect8", "SL2H", "28"), Int16)
                    Case "SCG"
                        LireReglageBanque = CType(GetSetting("AppNames", "nsect8", "SCG", "133"), Int16)
                    Case "SCH"
                        LireReglageBanque = CType(GetSetting("AppNames", "nsect8", "SCH", "33"), Int16)
                    Case "DG"
                        LireReglageBanque = CType(GetSetting("AppNames", "nsect8", "DG", "7"), Int16)
                    Case "DH"
                        LireReglageBanque = CType(GetSetting("AppNames", "nsect8", "DH", "34"), Int16)
                    Case "LG"
                        ' LG defaults to 94 here and DAG to 133, a gap of 39. Bank 11 has the same
                        ' gap, with 95 and 134.
                        LireReglageBanque = CType(GetSetting("AppNames", "nsect8", "LG", "94"), Int16)
                    Case "LH"
                        LireReglageBanque = CType(GetSetting("AppNames", "nsect8", "LH", "42"), Int16)

                    Case "DAG"
                        LireReglageBanque = CType(GetSetting("AppNames", "nsect8", "DAG", "133"), Int16)
                    Case "DAH"
                        LireReglageBanque = CType(GetSetting("AppNames", "nsect8", "DAH", "42"), Int16)
                    Case "SG"
                        LireReglageBanque = CType(GetSetting("AppNames", "nsect8", "SG", "127"), Int16)
                    Case "SH"
                        LireReglageBanque = CType(GetSetting("AppNames", "nsect8", "SH", "48"), Int16)

                End Select
            ' Bank 9's SL1L default of 117 is the largest SL1L default. Its SCH default of 29 and
            ' DH default of 31 are the smallest values for those keys.
            Case 9

                ' Bank 9 is the only block whose SL1G default, 5, equals its SL2G default; in
                ' every other block SL1G is larger. Its SL1G plus SL1L, 5 + 117 = 122, still lies
                ' in the range the other banks span.
                Select Case NomParam
                    Case "SL1G"
                        LireReglageBanque = CType(GetSetting("AppNames", "nsect9", "SL1G", "5"), Int16)
                    Case "SL1H"
                        LireReglageBanque = CType(GetSetting("AppNames", "nsect9", "SL1H", "19"), Int16)
                    Case "SL1L"
                        LireReglageBanque = CType(GetSetting("AppNames", "nsect9", "SL1L", "117"), Int16)

                    Case "SL2G"
                        LireReglageBanque = CType(GetSetting("AppNames", "nsect9", "SL2G", "5"), Int16)
                    Case "SL2H"
                        LireReglageBanque = CType(GetSetting("AppNames", "nsect9", "SL2H", "25"), Int16)
                    Case "SCG"
                        LireReglageBanque = CType(GetSetting("AppNames", "nsect9", "SCG", "135"), Int16)
                    Case "SCH"
                        LireReglageBanque = CType(GetSetting("AppNames", "nsect9", "SCH", "29"), Int16)
                    Case "DG"
                        LireReglageBanque = CType(GetSetting("AppNames", "nsect9", "DG", "9"), Int16)
                    Case "DH"
                        LireReglageBanque = CType(GetSetting("AppNames", "nsect9", "DH", "31"), Int16)
                    ' Bank 9 has the largest LG default, 135, which equals its SCG and DAG
                    ' defaults. No other block gives LG a default above 133.
                    Case "LG"
                        LireReglageBanque = CType(GetSetting("AppNames", "nsect9", "LG", "135"), Int16)
                    Case "LH"
                        LireReglageBanque = CType(GetSetting("AppNames", "nsect9", "LH", "38"), Int16)

                    Case "DAG"
                        LireReglageBanque = CType(GetSetting("AppNames", "nsect9", "DAG", "135"), Int16)
                    Case "DAH"
                        LireReglageBanque = CType(GetSetting("AppNames", "nsect9", "DAH", "44"), Int16)
                    Case "SG"
                        LireReglageBanque = CType(GetSetting("AppNames", "nsect9", "SG", "131"), Int16)
                    Case "SH"
                        LireReglageBanque = CType(GetSetting("AppNames", "nsect9", "SH", "48"), Int16)

                End Select

            ' Bank 10 has the smallest SL2G and DG defaults of any bank, 3 and 5.
            Case 10

                ' For example, LireReglageBanque(10, "DG") reads nsect10/DG and returns 5 when
                ' nothing is saved. Bank 10 shares SL1H 23 and SL2H 29 with banks 11 and 12.
                Select Case NomParam
                    Case "SL1G"
                        LireReglageBanque = CType(GetSetting("AppNames", "nsect10", "SL1G", "40"), Int16)
                    Case "SL1H"
                        LireReglageBanque = CType(GetSetting("AppNames", "nsect10", "SL1H", "23"), Int16)
                    Case "SL1L"
                        LireReglageBanque = CType(GetSetting("AppNames", "nsect10", "SL1L", "80"), Int16)

                    Case "SL2G"
                        LireReglageBanque = CType(GetSetting("AppNames", "nsect10", "SL2G", "3"), Int16)
                    Case "SL2H"
                        LireReglageBanque = CType(GetSetting("AppNames", "nsect10", "SL2H", "29"), Int16)
                    Case "SCG"
                        LireReglageBanque = CType(GetSetting("AppNames", "nsect10", "SCG", "134"), Int16)
                    Case "SCH"
                        LireReglageBanque = CType(GetSetting("AppNames", "nsect10", "SCH", "32"), Int16)
                    Case "DG"
                        LireReglageBanque = CType(GetSetting("AppNames", "nsect10", "DG", "5"), Int16)
                    Case "DH"
                        LireReglageBanque = CType(GetSetting("AppNames", "nsect10", "DH", "34"), Int16)
                    Case "LG"
                        LireReglageBanque = CType(GetSetting("AppNames", "nsect10", "LG", "132"), Int16)
                    Case "LH"
                        LireReglageBanque = CType(GetSetting("AppNames", "nsect10", "LH", "42"), Int16)

                    Case "DAG"
                        LireReglageBanque = CType(GetSetting("AppNames", "nsect10", "DAG", "132"), Int16)
                    ' Bank 10's DAH default of 47 is second only to bank 2's 48.
                    Case "DAH"
                        LireReglageBanque = CType(GetSetting("AppNames", "nsect10", "DAH", "47"), Int16)
                    Case "SG"
                        LireReglageBanque = CType(GetSetting("AppNames", "nsect10", "SG", "129"), Int16)
                    Case "SH"
                        LireReglageBanque = CType(GetSetting("AppNames", "nsect10", "SH", "49"), Int16)

                End Select

            ' Banks 11 and 12 share defaults for SL1G, SL1H, SL1L, SL2G, SL2H, SCG, SCH, DG and
            ' SG. They differ for DH (35 and 34), LG (95 and 132), LH (42 and 40), DAG (134 and
            ' 132), DAH (42 and 46) and SH (49 and 51). Merging the two blocks would therefore
            ' change output for one of the banks.
            Case 11

                ' Bank 11 has the largest DH default, 35. Every other bank uses 31 to 34.
                Select Case NomParam
                    Case "SL1G"
                        LireReglageBanque = CType(GetSetting("AppNames", "nsect11", "SL1G", "30"), Int16)
                    Case "SL1H"
                        LireReglageBanque = CType(GetSetting("AppNames", "nsect11", "SL1H", "23"), Int16)
                    Case "SL1L"
                        LireReglageBanque = CType(GetSetting("AppNames", "nsect11", "SL1L", "92"), Int16)

                    Case "SL2G"
                        LireReglageBanque = CType(GetSetting("AppNames", "nsect11", "SL2G", "4"), Int16)
                    Case "SL2H"
                        LireReglageBanque = CType(GetSetting("AppNames", "nsect11", "SL2H", "29"), Int16)
                    Case "SCG"
                        LireReglageBanque = CType(GetSetting("AppNames", "nsect11", "SCG", "133"), Int16)
                    Case "SCH"
                        LireReglageBanque = CType(GetSetting("AppNames", "nsect11", "SCH", "32"), Int16)
                    Case "DG"
                        LireReglageBanque = CType(GetSetting("AppNames", "nsect11", "DG", "8"), Int16)
                    Case "DH"
                        LireReglageBanque = CType(GetSetting("AppNames", "nsect11", "DH", "35"), Int16)
                    Case "LG"
                        LireReglageBanque = CType(GetSetting("AppNames", "nsect11", "LG", "95"), Int16)
                    Case "LH"
                        LireReglageBanque = CType(GetSetting("AppNames", "nsect11", "LH", "42"), Int16)

                    Case "DAG"
                        LireReglageBanque = CType(GetSetting("AppNames", "nsect11", "DAG", "134"), Int16)
                    Case "DAH"
                        LireReglageBanque = CType(GetSetting("AppNames", "nsect11", "DAH", "42"), Int16)
                    Case "SG"
                        LireReglageBanque = CType(GetSetting("AppNames", "nsect11", "SG", "129"), Int16)
                    Case "SH"
                        LireReglageBanque = CType(GetSetting("AppNames", "nsect11", "SH", "49"), Int16)

                End Select
            ' Bank 12 differs from bank 11 only in DH, LG, LH, DAG, DAH and SH. It reads its own
            ' section, nsect12, so saved values stay separate from bank 11's.
            Case 12

                ' For example, LireReglageBanque(12, "DAH") returns 46 when nothing is saved under
                ' nsect12/DAH, while the same call for bank 11 returns 42. Bank 12 matches bank 0
                ' for DH 34, LG 132, LH 40 and DAG 132.
                Select Case NomParam
                    Case "SL1G"
                        LireReglageBanque = CType(GetSetting("AppNames", "nsect12", "SL1G", "30"), Int16)
                    Case "SL1H"
                        LireReglageBanque = CType(GetSetting("AppNames", "nsect12", "SL1H", "23"), Int16)
                    Case "SL1L"
                        LireReglageBanque = CType(GetSetting("AppNames", "nsect12", "SL1L", "92"), Int16)

                    Case "SL2G"
                        LireReglageBanque = CType(GetSetting("AppNames", "nsect12", "SL2G", "4"), Int16)
                    Case "SL2H"
                        LireReglageBanque = CType(GetSetting("AppNames", "nsect12", "SL2H", "29"), Int16)
                    Case "SCG"
                        LireReglageBanque = CType(GetSetting("AppNames", "nsect12", "SCG", "133"), Int16)
                    Case "SCH"
                        LireReglageBanque = CType(GetSetting("AppNames", "nsect12", "SCH", "32"), Int16)
                    Case "DG"
                        LireReglageBanque = CType(GetSetting("AppNames", "nsect12", "DG", "8"), Int16)
                    Case "DH"
                        LireReglageBanque = CType(GetSetting("AppNames", "nsect12", "DH", "34"), Int16)
                    Case "LG"
                        LireReglageBanque = CType(GetSetting("AppNames", "nsect12", "LG", "132"), Int16)
                    Case "LH"
                        LireReglageBanque = CType(GetSetting("AppNames", "nsect12", "LH", "40"), Int16)

                    Case "DAG"
                        LireReglageBanque = CType(GetSetting("AppNames", "nsect12", "DAG", "132"), Int16)
                    Case "DAH"
                        LireReglageBanque = CType(GetSetting("AppNames", "nsect12", "DAH", "46"), Int16)
                    Case "SG"
                        LireReglageBanque = CType(GetSetting("AppNames", "nsect12", "SG", "129"), Int16)
                    Case "SH"
                        ' Bank 12's SH default of 51 matches banks 2 and 7. Bank numbers above 12
                        ' fall outside the Select and get no section. A new bank would need its
                        ' own Case, with all fifteen keys and its own nsect section, to return
                        ' anything but 0.
                        LireReglageBanque = CType(GetSetting("AppNames", "nsect12", "SH", "51"), Int16)

                End Select

        End Select
    End Function

End Class
