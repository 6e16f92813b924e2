/* Stands in for CamAddTimePrm.dll, another program's added-process dialog and store: each call returns 0 (done). */
int Cam_AddTime_PrmDlg(const char *mcn_name, int mtype_no, int clp_pos, int nc_type_flag) { return 0; }
int Cam_AddTime_Cond_Delete(const char *mcn_name) { return 0; }
