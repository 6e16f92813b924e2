/* Stands in for BrirevanJkf2.dll, the maker's JKAX NC-file converter: like BrirevanJkf.dll's converters, it leaves
   <ASISSystemRoot>\Temp\<name without extension>.DEF (a copy of the file, which is taken as already in .DEF form). */
#include "win32.h"
short BrirevanJkf_AMNC_F_JKAX(const char *file) { return w32_jkf(file); }
