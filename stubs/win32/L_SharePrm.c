/* Stands in for L_SharePrm.dll, another program's shared-parameter dialog: closes at once with 0 (done). */
int BrirevanL_SharePrmDlg(void *mcn_name, int mcn_type) { return 0; }
