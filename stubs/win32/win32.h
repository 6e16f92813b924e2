/* Helpers shared by the Windows DLL stand-ins in this folder, which are linked into one shared library. */
char *w32_path(const char *p);
int w32_section(const char *file, const char *sec, int (*each)(const char *line, void *arg), void *arg);
const char *w32_res(int h, int id, int bitmap);
short w32_jkf(const char *file);
