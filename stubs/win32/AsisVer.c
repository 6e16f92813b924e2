/* Stands in for AsisVer.dll, the maker's version dialog: PclShowVersion shows nothing and returns. */
void PclShowVersion(int app_type, void *version_file) { }
