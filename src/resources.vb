Imports System.Drawing

''' <summary>
''' Turns a language code into a flag bitmap taken from the project's embedded resources, falling
''' back to a blank flag for any code it does not list. The class holds no state, so the single
''' method can be called in any order.
''' </summary>
Public Class resources


    ''' <summary>
    ''' The result is set by assigning to the function name in every branch, so no path leaves it
    ''' unset.
    ''' </summary>
    Public Function CaricaBandiera(ByVal CodiceLingua As String) As Bitmap

        ' Nothing or an empty string matches none of the listed codes and so ends in the Case Else
        ' branch.
        Select Case CodiceLingua
            Case "ara"
                CaricaBandiera = My.Resources.ara
            Case "bel"
                CaricaBandiera = My.Resources.bel
            Case "ben"
                CaricaBandiera = My.Resources.ben
            Case "chn"
                CaricaBandiera = My.Resources.chn
            Case "cro"
                CaricaBandiera = My.Resources.cro
            Case "eng"
                CaricaBandiera = My.Resources.eng
            Case "fre"
                CaricaBandiera = My.Resources.fre
            Case "ger"
                CaricaBandiera = My.Resources.ger
            Case "hin"
                CaricaBandiera = My.Resources.hin
            Case "hun"
                CaricaBandiera = My.Resources.hun
            Case "ita"
                CaricaBandiera = My.Resources.ita
            Case "jap"
                CaricaBandiera = My.Resources.jap
            Case "ned"
                CaricaBandiera = My.Resources.ned
            Case "pol"
                CaricaBandiera = My.Resources.pol
            Case "por"
                CaricaBandiera = My.Resources.por
            Case "rom"
                CaricaBandiera = My.Resources.rom
            Case "rus"
                CaricaBandiera = My.Resources.rus
            Case "slv"
                CaricaBandiera = My.Resources.slv
            Case "spa"
                CaricaBandiera = My.Resources.spa
            Case "swe"
                CaricaBandiera = My.Resources.swe
            Case "tur"
                CaricaBandiera = My.Resources.tur
            Case "ukr"
                CaricaBandiera = My.Resources.ukr
            Case "vie"
                CaricaBandiera = My.Resources.vie
            ' The "per" code is served by the resource named irn, not one named per.
            Case "per"
                CaricaBandiera = My.Resources.irn
            Case "kor"
                CaricaBandiera = My.Resources.kor
            Case "gre"
                CaricaBandiera = My.Resources.gre
            ' Four-letter codes such as "ptbr" are handled the same way as the three-letter ones.
            Case "ptbr"
                CaricaBandiera = My.Resources.ptbr
            Case "alb"
                CaricaBandiera = My.Resources.ALB
            Case "jew"
                CaricaBandiera = My.Resources.JEW
            Case "nor"
                CaricaBandiera = My.Resources.NOR
            ' Any code not listed above, including a listed code with extra spaces, gets the blank
            ' flag.
            Case Else
                CaricaBandiera = My.Resources.BlankFlag
        End Select

    End Function

End Class
