/* Stands in for OthMacNCEdit.dll, another program's laser-cutting condition dialogs and files: each call returns
   0 (done, no error). */
int MD_OthMacLasCutDLG(const char *driver, const char *mcn, const char *lascr, int type) { return 0; }
int BrirevanOthMacCondDLG(int mode, int msg_mode, int mac_type, const char *mcn, const char *lasmat, const char *matzai,
                          double thick, char *get_path) { return 0; }
int BrirevanPDLOthMacLasCutDLG(const char *mcn, int mactype, const char *lasmat, int lascut_type) { return 0; }
int BrirevanPDLOthMacLasCutFileCopy(const char *mcn, const char *lasmat, const char *new_mcn, const char *new_lasmat) { return 0; }
int BrirevanPDLOthMacLasCutFileDelete(const char *mcn, const char *lasmat) { return 0; }
