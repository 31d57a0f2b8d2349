Imports System.Diagnostics
Imports System.Drawing
Imports System.Drawing.Text
Module Module1

    'data for 92 liners, updated 18-05-17

    Public liner_index As Integer                          'liner Index
    ''' <summary>
    ''' Bounds are inclusive, so each per-liner array holds indices 0 to 92 (93 liners), and all the
    ''' arrays share that first index.
    ''' </summary>
    Public volume(92) As Integer                           'liner vapor volume 
    Public liner(92) As String                             'Liner number
    ''' <summary>
    ''' The second index runs 0 to 22, so each liner has 23 flags.
    ''' </summary>
    Public instrument(92, 22) As Boolean                   'instruments allowed 7890, 7890 blank, 7890 splitless, 7890 pulsed splitless, 5975, New Liner, Check Liner, DP1, DP2, DP3, EDX, HS55, HS75, HS85, multimode, pptv sampler, psd, Pta, small volume, split, splitless, sscs

    Public injection(92, 3) As Boolean                     'Injection areas 8400, 8900, 8920
    Public application(92, 10) As Boolean                  'Applications Green, Metal_Free all, Sulfur, conventional, trace level, Dirty sample, Wide boiling point, 
    Public comment(92, 6) As String                        'comments list of strings

End Module
