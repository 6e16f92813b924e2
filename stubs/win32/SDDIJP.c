/* Stands in for SDDIJP.dll, another program's dialog for a machine: closes at once with 0 (done). */
int SMmIjpInfDlg(void *mcn_name) { return 0; }
