/* Stands in for gdi32.dll: DeleteObject, which changes nothing (LoadBitmapA's handles hold no memory). */
int DeleteObject(int h) { return 1; }
