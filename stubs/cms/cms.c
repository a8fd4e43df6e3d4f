/* Stand-in for cms.dll, the native test-pattern renderer, which is not here. It exports the
 * routines that Form1.vb declares, with their argument lists, and draws nothing: the pattern
 * window keeps its blank bitmap. Built as libcms.so; the program's .config maps "\cms.dll" to it.
 */
void ColBar(int hdc, int width, int hight) {}
void Crosshatch(int hdc, int width, int hight, int r, int g, int b) {}
void Raster(int hdc, int width, int hight, int r, int g, int b) {}
void Ramp(int hdc, int width, int hight, int startIRE, int endIRE) {}
void GrayScale(int hdc, int width, int hight, int startIRE, int endIRE) {}
void Macbeth(int hdc, int width, int hight) {}
void DrangeChecker(int hdc, int width, int hight, int lv1, int lv2) {}
void CntBrt(int hdc, int width, int hight) {}
void BrtCk(int hdc, int width, int hight) {}
void CntCk(int hdc, int width, int hight) {}
void BrtCk2(int hdc, int width, int hight) {}
void GammaCk(int hdc, int width, int hight, int gamlv, int sq, int lv1, int lv2) {}
void GammaCk2(int hdc, int width, int hight, int gamlv) {}
void WbCk(int hdc, int width, int hight, int startIRE, int endIRE, int r_ratio, int g_ratio,
          int b_ratio, int r_ofst, int g_ofst, int b_ofst) {}
void MultiBurst(int hdc, int width, int hight, double dotclk, double freq1, double freq2,
                double freq3, double freq4, int ofset1, int ofset2, int ofset3, int ofset4,
                int gain1, int gain2, int gain3, int gain4) {}
void Czp(int hdc, int width, int hight) {}
