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
