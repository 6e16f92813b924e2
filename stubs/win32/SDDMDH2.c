/* Stands in for SDDMDH2.DLL, the maker's machine-driver library: no driver file is registered for any machine
   (an empty name, malloc'ed because the caller's marshaller frees it), and the laser-condition dialog closes
   at once with 0 (done). */
#include <string.h>
char *SMmGetDriverFileName(const char *mcn_name) { return strdup(""); }
int SMmCpinfEdit(const char *mcn_name, const char *lascr_name) { return 0; }
