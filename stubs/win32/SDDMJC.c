/* Stands in for SDDMJC.dll, another program's dialog for a machine: closes at once with 0 (done). */
int SMmMjcInfDlg(void *mcn_name) { return 0; }
