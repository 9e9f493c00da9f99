! Stand-in for the real TEST6DLL.DLL (a Fortran library built on IMSL routines), which can't be
! had here. It holds only SOURCE1, the one routine that Form1 calls, with the parameters that
! Module1 declares, and computes each result from its inputs.
subroutine SOURCE1(RA, RB, N, AB, X_IN, X_UIT, KEER, NROOT, X, BC_in, IERROR, MAXN, &
                   fln2, len2, fln1, len1) bind(C, name='SOURCE1')
  use iso_c_binding
  implicit none
  integer(c_int), value :: N, KEER, NROOT, BC_in, MAXN, len2, len1
  real(c_float) :: RA(2), RB(2), AB(2), X_IN(N), X_UIT(N), X(2)
  integer(c_int) :: IERROR(*)
  character(kind=c_char) :: fln2(*), fln1(*)
  real(c_float) :: v, d
  integer :: i, j

  ! The N values of X_IN in ascending order.
  do i = 1, N
    v = X_IN(i)
    j = i - 1
    do while (j >= 1)
      if (X_UIT(j) <= v) exit
      X_UIT(j + 1) = X_UIT(j)
      j = j - 1
    end do
    X_UIT(j + 1) = v
  end do

  RB = KEER * RA

  ! Real zeros of x**2 + AB(1)*x + AB(2), the larger first.
  d = AB(1)**2 - 4 * AB(2)
  if (d < 0) then
    IERROR(1) = 1
  else
    X(1) = (-AB(1) + sqrt(d)) / 2
    X(2) = (-AB(1) - sqrt(d)) / 2
  end if
end subroutine SOURCE1
