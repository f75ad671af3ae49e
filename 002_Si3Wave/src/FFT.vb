''' <summary>
''' Computes an in-place radix-2 complex FFT over arrays of 2^bitlen points and converts the result
''' to amplitude and phase. FFT_Exe runs bitlen butterfly stages, with twiddle angles taken from
''' bit-reversed block indices, which leaves the output in bit-reversed order. It then reorders the
''' output with bit_reverse. FFTtoPA reads the transformed arrays.
''' </summary>
Public Class FFT
    Structure FFT_DATA
        Friend bitlen As Integer
        Friend x_real() As Double
        Friend x_img() As Double
    End Structure

    ''' <summary>
    ''' Reverses the low len bits of src, so with len 3 the value 1 (001) becomes 4 (100).
    ''' </summary>
    Private Function bit_reverse(ByVal len As Integer, ByVal src As UInteger) As UInteger
        Dim i As Integer
        Dim b1, b2 As UInteger
        Dim ret As UInteger = 0

        For i = 0 To len - 1
            b1 = Math.Pow(2, i)
            b2 = Math.Pow(2, len - i - 1)
            If (src And b1) <> 0 Then ret += b2
        Next

        Return ret
    End Function

    Private Sub swap_double(ByRef s1 As Double, ByRef s2 As Double)
        Dim dummy As Double

        dummy = s1
        s1 = s2
        s2 = dummy
    End Sub

    ''' <summary>
    ''' With sign 1, upper elements are multiplied by exp(-j deg), which is the forward transform;
    ''' with sign -1, they use exp(+j deg) and the result is divided by N. Both arrays need at least
    ''' 2^bitlen entries.
    ''' </summary>
    Friend Sub FFT_Exe(ByRef dt As FFT_DATA, ByVal sign As Integer)
        Dim dataCount As Integer
        Dim n_start_base As Integer
        Dim th_len_max As Integer
        Dim num As Integer

        Dim th_len As Integer
        Dim n_start As UInteger
        Dim idx_up As Integer
        Dim bit_comp_up As UInteger
        Dim deg, cos_v, sin_v, dummy_r, dummy_i As Double
        Dim idx_swap As UInteger
        Dim i As Integer

        dataCount = Math.Pow(2, dt.bitlen)
        n_start_base = dt.bitlen - 1
        th_len_max = dataCount
        num = 0

        Dim encode As Double = 2.0 * Math.PI / dataCount

        For numloop As Integer = 0 To dt.bitlen - 1
            th_len_max = th_len_max / 2
            Do While num < dataCount
                For th_len = 0 To th_len_max - 1
                    ' The block start is shifted right by n_start_base. For bitlen 3 in the second
                    ' stage, num 4 gives 2, which reverses to 2, so deg is 2·2π/8 = π/2.
                    n_start = Int(num / Math.Pow(2, n_start_base))
                    bit_comp_up = bit_reverse(dt.bitlen, n_start)
                    deg = bit_comp_up * encode
                    cos_v = Math.Cos(deg)
                    sin_v = sign * Math.Sin(deg)

                    idx_up = num + th_len_max

                    dummy_r = dt.x_real(idx_up) * cos_v + dt.x_img(idx_up) * sin_v
                    dummy_i = dt.x_img(idx_up) * cos_v - dt.x_real(idx_up) * sin_v

                    dt.x_real(idx_up) = dt.x_real(num) - dummy_r
                    dt.x_img(idx_up) = dt.x_img(num) - dummy_i

                    dt.x_real(num) += dummy_r
                    dt.x_img(num) += dummy_i

                    num += 1
                Next
                num += th_len_max
            Loop

            num = 0
            n_start_base -= 1
        Next

        For i = 0 To dataCount - 1
            idx_swap = bit_reverse(dt.bitlen, i)
            ' Swapping only toward the larger index exchanges each pair once. Each element is
            ' still scaled once, because the unscaled value moved to idx_swap is scaled when the
            ' loop reaches it.
            If idx_swap > i Then
                swap_double(dt.x_real(i), dt.x_real(idx_swap))
                swap_double(dt.x_img(i), dt.x_img(idx_swap))
            End If
            If sign = -1 Then
                dt.x_real(i) /= dataCount
                dt.x_img(i) /= dataCount
            End If
        Next
    End Sub

    Friend Sub FFTtoPA(ByVal src As FFT_DATA, ByRef da() As Double, ByRef dp() As Double)
        Dim dataCount As Integer
        Dim i As Integer

        dataCount = Math.Pow(2, src.bitlen)

        ' Only bins below N/2 are written, so da and dp need N/2 entries. Amplitudes are doubled
        ' to include the mirrored half, and the DC bin is halved afterwards because it has no
        ' mirror.
        For i = 0 To CInt(dataCount / 2) - 1
            da(i) = Math.Sqrt(src.x_real(i) * src.x_real(i) + src.x_img(i) * src.x_img(i)) * 2.0 / dataCount
            dp(i) = Math.Atan2(src.x_img(i), src.x_real(i))
        Next
        da(0) /= 2
    End Sub
End Class
