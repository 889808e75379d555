// Stand-in for the Visual Basic 6 run-time type library (VBRUN), which can't be had here: only the
// AlignmentConstants type that 001 and 003 name for ARGradient's Alignment; none of its members is
// used, so it declares none.
namespace VBRUN
{
    public enum AlignmentConstants
    {
    }
}
