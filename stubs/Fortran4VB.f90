! Stand-in for Fortran4VB.dll, the Windows library that src/VBExample.vb calls through its
! Declare lines. gfortran builds it as a shared library under that name beside VBExample.exe.

! Area of a circle of radius r.
real(c_float) function calculate_area(r) bind(C, name='Calculate_Area')
    use iso_c_binding
    real(c_float), intent(in) :: r
    calculate_area = acos(-1.0_c_float) * r * r
end function

! Sum of the caller's ten numbers, passed by the address of the first.
integer(c_int64_t) function calculate_sum(r) bind(C, name='CALCULATE_SUM')
    use iso_c_binding
    integer(c_int64_t), intent(in) :: r(10)
    calculate_sum = sum(r)
end function

! Rewrites the caller's text in place over its first n bytes: item 1 upper case, 2 lower case,
! 3 each letter's case swapped, 4 sentence case, 5 title case. Only ASCII letters change.
! text is the caller's buffer.
subroutine convert_case(item, text, n) bind(C, name='CONVERT_CASE')
    use iso_c_binding
    integer(c_int64_t), value :: item, n
    character(kind=c_char), intent(inout) :: text(n)
    character(*), parameter :: lowers = 'abcdefghijklmnopqrstuvwxyz', uppers = 'ABCDEFGHIJKLMNOPQRSTUVWXYZ'
    character :: prev
    logical :: sentence, up
    integer(c_int64_t) :: i, k
    prev = ' '
    sentence = .true.
    do i = 1, n
        k = max(index(lowers, text(i)), index(uppers, text(i)))
        if (k > 0) then
            select case (item)
            case (1)
                up = .true.
            case (2)
                up = .false.
            case (3)
                up = index(lowers, text(i)) > 0
            case (4)
                up = sentence
            case (5)
                up = prev == ' '
            case default
                return
            end select
            sentence = .false.
            if (up) then
                text(i) = uppers(k:k)
            else
                text(i) = lowers(k:k)
            end if
        else if (index('.!?', text(i)) > 0) then
            sentence = .true.
        end if
        prev = text(i)
    end do
end subroutine
