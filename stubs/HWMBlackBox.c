/* Stand-in for the native hardware library that CPUIDSDK.vb loads (HWMBlackBoxX64.dll):
   QueryInterface hands out one function per code, each answering from the machine description. */
#define _GNU_SOURCE
#include <dlfcn.h>
#include <stdio.h>
#include <stdlib.h>
#include <string.h>
#include <strings.h>
#include <sys/stat.h>

typedef void *H;
typedef struct { char *sec, *key, *val; } Ent;
static Ent *E;
static int N;
static char loaded[4096];
static struct stat st0;
static __thread char sb[64], kb[64], tb[256];

/* ---- machine description: env BLACKBOX_MACHINE, else machine.ini beside this library ---- */
static char *trim(char *s) {
  char *e;
  while (*s == ' ' || *s == '\t') s++;
  e = s + strlen(s);
  while (e > s && (e[-1] == ' ' || e[-1] == '\t' || e[-1] == '\r' || e[-1] == '\n')) *--e = 0;
  return s;
}

static void unload(H h) {
  for (int i = 0; i < N; i++) free(E[i].sec), free(E[i].key), free(E[i].val);
  free(E), E = NULL, N = 0, loaded[0] = 0;
}

/* (Re)reads the file when its path, size or time changed. Old tables are left to callers
   that may still hold their text; the file rarely changes during a run. */
static void readini(void) {
  char p[4096], line[1024], sec[256] = "";
  const char *env = getenv("BLACKBOX_MACHINE");
  struct stat st;
  Dl_info di;
  FILE *f;
  if (env && *env) snprintf(p, sizeof p, "%s", env);
  else {
    dladdr((void *)readini, &di);
    snprintf(p, sizeof p, "%s", di.dli_fname);
    char *s = strrchr(p, '/');
    snprintf(s ? s + 1 : p, sizeof p - (s ? s + 1 - p : 0), "machine.ini");
  }
  if (E && !stat(p, &st) && !strcmp(p, loaded) && st.st_size == st0.st_size &&
      st.st_mtim.tv_sec == st0.st_mtim.tv_sec && st.st_mtim.tv_nsec == st0.st_mtim.tv_nsec) return;
  E = NULL, N = 0, loaded[0] = 0;
  if (stat(p, &st) || !(f = fopen(p, "r"))) return;
  st0 = st;
  strcpy(loaded, p);
  while (fgets(line, sizeof line, f)) {
    char *l = trim(line), *q;
    if (!strncmp(l, "\xEF\xBB\xBF", 3)) l += 3;
    if (*l == '[' && (q = strchr(l, ']'))) { *q = 0; snprintf(sec, sizeof sec, "%s", trim(l + 1)); continue; }
    if (!*l || *l == ';' || *l == '#' || !(q = strchr(l, '='))) continue;
    *q = 0;
    E = realloc(E, (N + 1) * sizeof *E);
    E[N].sec = strdup(sec), E[N].key = strdup(trim(l)), E[N].val = strdup(trim(q + 1)), N++;
  }
  fclose(f);
}

static Ent *find(const char *sec, const char *key) {
  for (int i = 0; i < N; i++)
    if (!strcasecmp(E[i].sec, sec) && !strcasecmp(E[i].key, key)) return &E[i];
  return NULL;
}
static const char *get(const char *sec, const char *key) { Ent *e = find(sec, key); return e ? e->val : NULL; }
static const char *S(const char *s, int i) { snprintf(sb, sizeof sb, "%s %d", s, i); return sb; } /* "processor 1" */
static const char *K(const char *k, int i) { snprintf(kb, sizeof kb, "%s%d", k, i); return kb; }  /* "voltage3" */
static int hassec(const char *s) {
  for (int i = 0; i < N; i++) if (!strcasecmp(E[i].sec, s)) return 1;
  return 0;
}
static int nsec(const char *s) { int n = 0; while (hassec(S(s, n))) n++; return n; }
static int nkey(const char *sec, const char *k) { int n = 0; while (get(sec, K(k, n))) n++; return n; }

/* Values are lists "a, b, c": field i, or the last one when the list is shorter. */
static const char *fs(const char *v, int i) {
  if (!v) return NULL;
  for (const char *q; i > 0 && (q = strchr(v, ',')); i--) v = q + 1;
  return v;
}
static double F(const char *v, int i) { return (v = fs(v, i)) ? strtod(v, NULL) : 0; }
static int I(const char *v, int i) { return (int)(long long)F(v, i); }
static int nf(const char *v) { int n = v && *v; while (v && (v = strchr(v, ','))) v++, n++; return n; }
static const char *T(const char *v, int i) { /* text field i, kept in a per-thread buffer */
  v = fs(v, i);
  snprintf(tb, sizeof tb, "%.*s", v ? (int)strcspn(v, ",") : 0, v ? v : "");
  return trim(tb);
}
static const char *str(const char *v) { return v ? v : ""; }

#define P(i, k) get(S("processor", i), k)
#define D(i, k) get(S("dimm", i), k)
#define G(i, k) get(S("display", i), k)
#define M(k) get("memory", k)
/* Accessors answering one key: TXT/INT/FLT take an index (processor, dimm, display), the *0 forms none. */
#define TXT(fn, sec, k) static const char *fn(H h, int i) { return str(sec(i, k)); }
#define INT(fn, sec, k) static int fn(H h, int i) { return I(sec(i, k), 0); }
#define FLT(fn, sec, k) static float fn(H h, int i) { return F(sec(i, k), 0); }
#define TXT0(fn, sec, k) static const char *fn(H h) { return str(get(sec, k)); }
#define INT0(fn, v) static int fn(H h) { return I(v, 0); }
#define FLT0(fn, v) static float fn(H h) { return F(v, 0); }

/* ---- instance ---- */
static int inst;
static H create(void) { readini(); return &inst; }
static int init(H h, const char *path, const char *file, int flags, int *err, int *ext) {
  readini();
  *err = N ? 0 : 2; /* DriverError when the description cannot be read */
  *ext = 0;
  return N > 0;
}
static void refresh(H h) { readini(); }
static void dllversion(H h, int *v) { *v = I(get("library", "version"), 0); }

/* ---- processors ---- */
static int cpus(H h) { return nsec("processor"); }
INT(cores, P, "cores")
INT(threads, P, "threads")
static int corethreads(H h, int p, int c) { return c < cores(h, p) && cores(h, p) ? threads(h, p) / cores(h, p) : 0; }
TXT(cpuname, P, "name")
TXT(cpucode, P, "codename")
TXT(cpuspec, P, "specification")
TXT(cpupack, P, "package")
TXT(cpustep, P, "stepping")
FLT(cpuproc, P, "process")
static int iset(H h, int p, int s) {
  const char *v = P(p, "instructions");
  for (int i = 0; i < nf(v); i++) if (I(v, i) == s) return 1;
  return 0;
}
static float coreclock(H h, int p, int c) { return c < cores(h, p) ? F(P(p, "clock"), c) : 0; }
static float coremulti(H h, int p, int c) { return c < cores(h, p) ? F(P(p, "multiplier"), c) : 0; }
static float coretemp(H h, int p, int c) { return c < cores(h, p) ? F(P(p, "temperature"), c) : 0; }
static float busfreq(H h) { return F(P(0, "bus"), 0); }
FLT(ratedbus, P, "rated_bus")
static const char *ctype[] = {"", "data", "code", "unified", "trace"};
static void cache(H h, int p, int level, int type, int *n, int *size) {
  char k[32];
  snprintf(k, sizeof k, "l%d_%s", level, type > 0 && type < 5 ? ctype[type] : "");
  *n = I(P(p, k), 0), *size = I(P(p, k), 1);
}
INT(cpuid, P, "id")
FLT(vid, P, "vid")
INT(stockclock, P, "stock_clock")

/* ---- memory ---- */
INT0(memtype, M("type"))
INT0(memsize, M("size"))
FLT0(memclock, M("clock"))
INT0(memchannels, M("channels"))
FLT0(memcl, M("cl"))
INT0(memrcd, M("rcd"))
INT0(memrp, M("rp"))
INT0(memras, M("ras"))
INT0(memrc, M("rc"))
INT0(memcr, M("cr"))
static void slots(H h, int *n, int *used, int *map, int *max) {
  *n = I(M("slots"), 0), *used = nsec("dimm"), *map = 0, *max = I(M("max_module"), 0);
  for (int i = 0; i < *used; i++) *map |= 1 << (D(i, "slot") ? I(D(i, "slot"), 0) : i);
}

/* ---- chipset, BIOS, mainboard ---- */
TXT0(nbvendor, "chipset", "north_vendor")
TXT0(nbmodel, "chipset", "north_model")
TXT0(nbrev, "chipset", "north_revision")
TXT0(sbvendor, "chipset", "south_vendor")
TXT0(sbmodel, "chipset", "south_model")
TXT0(sbrev, "chipset", "south_revision")
TXT0(biosversion, "bios", "version")
TXT0(biosdate, "bios", "date")
TXT0(mbvendor, "mainboard", "vendor")
TXT0(mbmodel, "mainboard", "model")
TXT0(mbrev, "mainboard", "revision")

/* ---- SPD modules ---- */
static int dimms(H h) { return nsec("dimm"); }
INT(dtype, D, "type")
INT(dsize, D, "size")
TXT(dvendor, D, "manufacturer")
INT(dmaxfreq, D, "max_frequency")
TXT(dspec, D, "specification")
TXT(dpart, D, "part_number")
TXT(dserial, D, "serial_number")
FLT(dtrcd, D, "trcd")
FLT(dtrp, D, "trp")
FLT(dtras, D, "tras")
FLT(dtrc, D, "trc")
/* The status that SPDModuleManufacturingDate returns; its caller ignores it. */
static int ddate(H h, int d, int *year, int *week) { *year = I(D(d, "date"), 0), *week = I(D(d, "date"), 1); return 0; }
INT(dwidth, D, "data_width")
static int nspd(H h, int d) { return nkey(S("dimm", d), "spd"); }
static void spd(H h, int d, int p, float *f, float *cl, float *v) {
  const char *x = get(S("dimm", d), K("spd", p));
  *f = F(x, 0), *cl = F(x, 1), *v = F(x, 2);
}
static int nepp(H h, int d, int *rev) { *rev = I(D(d, "epp_revision"), 0); return nkey(S("dimm", d), "epp"); }
static void epp(H h, int d, int p, float *f, float *cl, float *rcd, float *ras, float *rp, float *rc, float *v) {
  const char *x = get(S("dimm", d), K("epp", p));
  *f = F(x, 0), *cl = F(x, 1), *rcd = F(x, 2), *ras = F(x, 3), *rp = F(x, 4), *rc = F(x, 5), *v = F(x, 6);
}
static int nxmp(H h, int d, int *rev) { *rev = I(D(d, "xmp_revision"), 0); return nkey(S("dimm", d), "xmp"); }
static void xmp(H h, int d, int p, float *rcd, float *ras, float *rp, float *v, int *maxf, float *maxcl) {
  const char *x = get(S("dimm", d), K("xmp", p));
  *rcd = F(x, 0), *ras = F(x, 1), *rp = F(x, 2), *v = F(x, 3), *maxf = I(x, 4), *maxcl = F(x, 5);
}
static int nxmpcl(H h, int d, int p) { return nf(get(S("dimm", d), K("xmp_cl", p))) / 2; }
static void xmpcl(H h, int d, int p, int c, float *f, float *cl) {
  const char *x = get(S("dimm", d), K("xmp_cl", p));
  *f = F(x, 2 * c), *cl = F(x, 2 * c + 1);
}

/* ---- display adapters ---- */
static const char *dom[] = {"", "gpu", "shader", "memory"};
static int gpus(H h) { return nsec("display"); }
TXT(gname, G, "name")
TXT(gcode, G, "codename")
static int glevels(H h, int a) { return nf(G(a, "levels")); }
INT(glevel, G, "level")
static const char *glevelname(H h, int a, int l) { return l < glevels(h, a) ? T(G(a, "levels"), l) : ""; }
static float gclk(int a, int l, int d, const char *pre) {
  char k[32];
  snprintf(k, sizeof k, "%s_%s", pre, d > 0 && d < 4 ? dom[d] : "");
  return l < glevels(0, a) ? F(G(a, k), l) : 0;
}
static float gclock(H h, int l, int a, int d) { return gclk(a, l, d, "clock"); }
static float gstock(H h, int l, int a, int d) { return gclk(a, l, d, "stock"); }
FLT(gproc, G, "process")
static float gtemp(H h, int a, int d) { return d > 0 ? F(G(a, "temperature"), d - 1) : 0; }
INT(gfan, G, "fan")
static int gout(const char *v, int *o) { if (v) *o = I(v, 0); return v != NULL; }
static int gmemtype(H h, int a, int *t) { return gout(G(a, "memory_type"), t); }
static int gmemsize(H h, int a, int *s) { return gout(G(a, "memory_size"), s); }
static int gmembus(H h, int a, int *w) { return gout(G(a, "memory_bus"), w); }
static void buslink(H h, int *bus, int *link) { *bus = I(G(0, "bus"), 0), *link = I(G(0, "link"), 0); }
TXT0(directx, "graphics", "directx")

/* ---- hardware monitors: sensor keys are <class><n> = name, value, min, max[, sensor type] ---- */
static const char *cls[] = {"voltage", "temperature", "fan", "current", "power", "fanpwm",
                            "pumppwm", "waterlevel", "position", "capacity", "caseopen", "level"};
static const char *ckey(int c) {
  for (int i = 0; i < 12; i++) if (c == 0x100 << i) return cls[i];
  return "none";
}
static int monitors(H h) { return nsec("monitor"); }
static int mclass(H h, int m) { return I(get(S("monitor", m), "class"), 0); }
static const char *mname(H h, int m) { return str(get(S("monitor", m), "name")); }
static int nsensors(H h, int m, int c) { return nkey(S("monitor", m), ckey(c)); }
static int sensor(H h, int m, int s, int c, const char **name, int *raw, float *v, float *min, float *max) {
  const char *x = get(S("monitor", m), K(ckey(c), s));
  if (!x) return 0;
  *name = T(x, 0), *v = F(x, 1), *raw = (int)*v, *min = F(x, 2), *max = F(x, 3);
  return 1;
}
static float typevalue(H h, int type, int *m, int *s) {
  for (int i = 0; i < monitors(h); i++)
    for (int j = 0, c = type & 0xFFFFFF; j < nsensors(h, i, c); j++) {
      const char *x = get(S("monitor", i), K(ckey(c), j));
      if (nf(x) > 4 && I(x, 4) == type) { *m = i, *s = j; return F(x, 1); }
    }
  return 0;
}

/* ---- the codes CPUIDSDK.vb asks for ---- */
static const struct { int code; void *fn; } fns[] = {
  {1100241303, create}, {335700289, unload}, {1715953734, init}, {1988511781, unload},
  {-2094004685, refresh}, {1133549939, dllversion},
  {1947362951, cpus}, {1879212151, cores}, {907580488, threads}, {1669943385, corethreads},
  {540083825, cpuname}, {1233289301, cpucode}, {1078344065, cpuspec},
  {20190228, cpupack}, {672471177, cpustep}, {597129509, cpuproc}, {-2125133519, iset},
  {54994264, coreclock}, {310387329, coremulti}, {542508580, coretemp}, {159716201, busfreq},
  {859246720, ratedbus}, {875829538, cache}, {285308528, cpuid},
  {305665079, vid}, {156783461, stockclock},
  {691283728, memtype}, {1645282181, memsize}, {-1878914924, memclock}, {-2059172462, memchannels},
  {-2080087722, memcl}, {2031683107, memrcd}, {961763409, memrp}, {1898518920, memras},
  {1426196611, memrc}, {2015986326, memcr}, {158632200, slots},
  {272713730, nbvendor}, {124938277, nbmodel}, {1360216407, nbrev},
  {286732917, sbvendor}, {-2046810327, sbmodel}, {890849625, sbrev},
  {1963398533, biosversion}, {391410181, biosdate},
  {1495749720, mbvendor}, {1385666368, mbmodel}, {-2006502604, mbrev},
  {-1785182103, dimms}, {1935016247, dtype}, {395470194, dsize}, {537002514, dvendor},
  {1629751153, dmaxfreq}, {1720845362, dspec}, {1732347393, dpart}, {-2009050842, dserial},
  {54088579, dtrcd}, {1107822179, dtrp}, {671257091, dtras}, {-2046685038, dtrc},
  {558311540, ddate}, {1935831299, dwidth}, {1630036996, nspd},
  {420517153, spd}, {1900359794, nepp}, {1232291687, epp}, {663168579, nxmp}, {427237465, xmp},
  {1081551113, nxmpcl}, {1081551114, xmpcl},
  {556045461, gpus}, {-1836035577, gname}, {912266373, gcode},
  {942691698, glevel}, {1954546742, glevelname}, {1477837652, gclock},
  {-1736206840, gstock}, {352724994, gproc}, {-1990651596, gtemp}, {1193894025, gfan},
  {1480814744, gmemtype}, {628508208, gmemsize}, {1646617732, gmembus},
  {70477703, directx}, {588334725, buslink},
  {621114419, monitors}, {914388262, mclass}, {961816339, mname}, {-1788701296, nsensors},
  {879298889, sensor}, {302068752, typevalue},
};

void *QueryInterface(int code) {
  for (size_t i = 0; i < sizeof fns / sizeof *fns; i++) if (fns[i].code == code) return fns[i].fn;
  return NULL;
}
