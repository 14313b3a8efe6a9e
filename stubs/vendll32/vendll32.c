/*
 * vendll32.c - a stand-in for the simulation engine's DLL, vendll32.dll, which can't be had
 * on this platform. Mono loads libvendll32.so for the forms' `Declare ... Lib "vendll32.dll"`.
 *
 * It reads and simulates the project's plain-text models itself (a small subset of the
 * engine's .mdl text format, Euler integration), writes its own plain-text run files
 * (tab-separated: a header of names, a row per saved time) and reads them back. It draws no
 * graphs: tool commands only report whether the named custom graph was read.
 *
 * Build:  gcc -shared -fPIC -O2 -o libvendll32.so vendll32.c -lm
 */
#include <ctype.h>
#include <math.h>
#include <stdint.h>
#include <stdio.h>
#include <stdlib.h>
#include <string.h>
#include <strings.h>

enum { N_NUM, N_VAR, N_TIME, N_NEG, N_ADD, N_SUB, N_MUL, N_DIV, N_POW,
       N_LT, N_LE, N_GT, N_GE, N_EQ, N_NE,
       F_INTEG, F_IF, F_MIN, F_MAX, F_ABS, F_INT, F_MOD, F_RNORM, F_RUNI };

static const struct { const char *name; int op, nargs; } funcs[] = {
    {"integ", F_INTEG, 2}, {"if then else", F_IF, 3}, {"min", F_MIN, 2},
    {"max", F_MAX, 2}, {"abs", F_ABS, 1}, {"integer", F_INT, 1}, {"modulo", F_MOD, 2},
    {"random normal", F_RNORM, 5}, {"random uniform", F_RUNI, 3}};
#define NFUNCS (int)(sizeof funcs / sizeof funcs[0])

typedef struct Node {
    int op, n, var, run, site;
    double num;
    char *name;                 /* key of a referenced variable, until resolved */
    uint64_t rng;               /* random call sites: their own stream */
    struct Node *k[5];
} Node;

typedef struct {
    char *name, *key;           /* as shown; as matched */
    Node *e;
    int stock, isconst, set, state;  /* state: 0 not yet, 1 being evaluated, 2 done */
    double setv, val, rate;
} Var;

static Var *V;
static int nv;
static char *model_path, *runname;
static char **graphs;
static int ngraphs;
static double T;                /* the current Time */
static int everr, runid, nsites;
static char *lastlist;          /* the last name list written by vensim_get_varnames */
static int lastlen;

/* ---------- small helpers ---------- */

/* The name in s[0..n) with whitespace runs made one space and trimmed. As a key (key=1) it is
 * also lower case, underscores count as spaces and no spaces stay next to [ ] or ,. */
static char *canon(const char *s, size_t n, int key)
{
    char *r = malloc(n + 1);
    size_t i, j = 0;
    int sp = 0;
    for (i = 0; i < n; i++) {
        unsigned char c = s[i];
        if (isspace(c) || (key && c == '_')) { sp = 1; continue; }
        if (sp && j && !(key && (strchr("[],", c) || strchr("[],", r[j - 1])))) r[j++] = ' ';
        sp = 0;
        r[j++] = key ? tolower(c) : c;
    }
    r[j] = 0;
    return r;
}

static char *trimdup(const char *s)
{
    const char *e;
    while (isspace((unsigned char)*s)) s++;
    e = s + strlen(s);
    while (e > s && isspace((unsigned char)e[-1])) e--;
    char *r = malloc(e - s + 1);
    memcpy(r, s, e - s);
    r[e - s] = 0;
    return r;
}

static FILE *open_path(const char *path, const char *mode)
{
    char *p = strdup(path), *q;
    for (q = p; *q; q++)
        if (*q == '\\') *q = '/';
    FILE *f = fopen(p, mode);
    free(p);
    return f;
}

static char *read_file(const char *path)
{
    FILE *f = open_path(path, "rb");
    long n;
    if (!f) return NULL;
    fseek(f, 0, SEEK_END);
    n = ftell(f);
    rewind(f);
    if (n < 0) n = 0;
    char *buf = malloc(n + 1);
    n = fread(buf, 1, n, f);
    buf[n] = 0;
    fclose(f);
    return buf;
}

/* Where the extension of a file path starts, or NULL when it has none. */
static const char *extension(const char *path)
{
    const char *dot = strrchr(path, '.');
    if (!dot || dot < strrchr(path, '/') || dot < strrchr(path, '\\')) return NULL;
    return dot;
}

/* name, with ".vdf" appended when it has no extension */
static char *run_file(const char *name)
{
    char *r = malloc(strlen(name) + 5);
    strcpy(r, name);
    if (!extension(r)) strcat(r, ".vdf");
    return r;
}

static int find(const char *key)
{
    int i;
    for (i = 0; i < nv; i++)
        if (!strcmp(V[i].key, key)) return i;
    return -1;
}

/* ---------- expressions ---------- */

static const char *P;
static int perr;

static Node *mk(int op, Node *a, Node *b)
{
    Node *n = calloc(1, sizeof *n);
    n->op = op;
    n->k[0] = a;
    n->k[1] = b;
    n->n = b ? 2 : a ? 1 : 0;
    return n;
}

static void ws(void)
{
    while (isspace((unsigned char)*P)) P++;
}

static int namech(unsigned char c)
{
    return isalnum(c) || c == '_' || isspace(c) || c >= 0x80;
}

static Node *expr(void);
static Node *unary(void);

static Node *prim(void)
{
    Node *n;
    unsigned char c;
    ws();
    c = *P;
    if (c == '(') {
        P++;
        n = expr();
        ws();
        if (*P == ')') P++; else perr = 1;
        return n;
    }
    if (isdigit(c) || (c == '.' && isdigit((unsigned char)P[1]))) {
        char *e;
        n = mk(N_NUM, 0, 0);
        n->num = strtod(P, &e);
        P = e;
        return n;
    }
    if (isalpha(c) || c == '_' || c >= 0x80) {
        const char *s = P, *e;
        char *k;
        int i;
        while (namech((unsigned char)*P)) P++;
        if (*P == '[') {
            while (*P && *P != ']') P++;
            if (*P) P++; else perr = 1;
        }
        e = P;
        k = canon(s, e - s, 1);
        ws();
        if (*P != '(') {
            if (!strcmp(k, "time")) { free(k); return mk(N_TIME, 0, 0); }
            n = mk(N_VAR, 0, 0);
            n->name = k;
            return n;
        }
        P++;
        for (i = 0; i < NFUNCS && strcmp(funcs[i].name, k); i++) {}
        free(k);
        if (i == NFUNCS) { perr = 1; return mk(N_NUM, 0, 0); }
        n = mk(funcs[i].op, 0, 0);
        n->site = ++nsites;
        for (;;) {
            if (n->n == 5) { perr = 1; break; }
            n->k[n->n++] = expr();
            ws();
            if (*P != ',') break;
            P++;
        }
        if (*P == ')') P++; else perr = 1;
        if (n->n != funcs[i].nargs) perr = 1;
        return n;
    }
    perr = 1;
    return mk(N_NUM, 0, 0);
}

static Node *power(void)
{
    Node *a = prim();
    ws();
    if (*P == '^') { P++; a = mk(N_POW, a, unary()); }
    return a;
}

static Node *unary(void)
{
    ws();
    if (*P == '+') { P++; return unary(); }
    if (*P == '-') {
        Node *a;
        P++;
        a = unary();
        if (a->op == N_NUM) { a->num = -a->num; return a; }
        return mk(N_NEG, a, 0);
    }
    return power();
}

static Node *term(void)
{
    Node *a = unary();
    for (;;) {
        ws();
        if (*P == '*') { P++; a = mk(N_MUL, a, unary()); }
        else if (*P == '/') { P++; a = mk(N_DIV, a, unary()); }
        else return a;
    }
}

static Node *sum(void)
{
    Node *a = term();
    for (;;) {
        ws();
        if (*P == '+') { P++; a = mk(N_ADD, a, term()); }
        else if (*P == '-') { P++; a = mk(N_SUB, a, term()); }
        else return a;
    }
}

static Node *expr(void)
{
    Node *a = sum();
    for (;;) {
        int op;
        ws();
        if (P[0] == '<' && P[1] == '=') op = N_LE, P += 2;
        else if (P[0] == '>' && P[1] == '=') op = N_GE, P += 2;
        else if (P[0] == '<' && P[1] == '>') op = N_NE, P += 2;
        else if (*P == '<') op = N_LT, P++;
        else if (*P == '>') op = N_GT, P++;
        else if (*P == '=') op = N_EQ, P++;
        else return a;
        a = mk(op, a, sum());
    }
}

static void free_node(Node *n)
{
    int i;
    if (!n) return;
    for (i = 0; i < n->n; i++) free_node(n->k[i]);
    free(n->name);
    free(n);
}

/* Links names to variables; INTEG may only be a whole right side (top). */
static int resolve(Node *n, int top)
{
    int i;
    if (n->op == N_VAR && (n->var = find(n->name)) < 0) return 0;
    if (n->op == F_INTEG && !top) return 0;
    for (i = 0; i < n->n; i++)
        if (!resolve(n->k[i], 0)) return 0;
    return 1;
}

/* ---------- evaluation ---------- */

static double urand(Node *n)    /* splitmix64, in (0, 1) */
{
    uint64_t z = (n->rng += 0x9E3779B97F4A7C15ULL);
    z = (z ^ (z >> 30)) * 0xBF58476D1CE4E5B9ULL;
    z = (z ^ (z >> 27)) * 0x94D049BB133111EBULL;
    z ^= z >> 31;
    return ((z >> 11) + 0.5) / 9007199254740992.0;
}

static double var_value(int i);

static double ev(Node *n)
{
    double a, b, x;
    switch (n->op) {
    case N_NUM: return n->num;
    case N_VAR: return var_value(n->var);
    case N_TIME: return T;
    case N_NEG: return -ev(n->k[0]);
    case F_IF: return ev(n->k[0]) != 0 ? ev(n->k[1]) : ev(n->k[2]);
    case F_ABS: return fabs(ev(n->k[0]));
    case F_INT: return trunc(ev(n->k[0]));
    case F_RNORM:
    case F_RUNI:
        if (n->run != runid) {          /* first call of this run: reseed from seed and site */
            double seed = ev(n->k[n->op == F_RNORM ? 4 : 2]);
            memcpy(&n->rng, &seed, sizeof n->rng);
            n->rng ^= (uint64_t)n->site * 0xD1B54A32D192ED03ULL;
            n->run = runid;
        }
        a = ev(n->k[0]);
        b = ev(n->k[1]);
        if (n->op == F_RUNI) return a + (b - a) * urand(n);
        x = urand(n);
        x = ev(n->k[2]) + ev(n->k[3]) * sqrt(-2 * log(x)) * cos(6.283185307179586 * urand(n));
        return x < a ? a : x > b ? b : x;
    }
    a = ev(n->k[0]);
    b = ev(n->k[1]);
    switch (n->op) {
    case N_ADD: return a + b;
    case N_SUB: return a - b;
    case N_MUL: return a * b;
    case N_DIV: return a / b;
    case N_POW: return pow(a, b);
    case N_LT: return a < b;
    case N_LE: return a <= b;
    case N_GT: return a > b;
    case N_GE: return a >= b;
    case N_EQ: return a == b;
    case N_NE: return a != b;
    case F_MIN: return a < b ? a : b;
    case F_MAX: return a > b ? a : b;
    case F_MOD: return a - b * floor(a / b);
    }
    return 0;
}

/* A variable's value at the current time, computed once per time step. Stocks are set by
 * the integration; at the first step their INTEG initial value is computed here. */
static double var_value(int i)
{
    Var *v = &V[i];
    if (v->state == 2) return v->val;
    if (v->state == 1) { everr = 1; return 0; }   /* a cycle */
    v->state = 1;
    v->val = v->set ? v->setv : ev(v->stock ? v->e->k[1] : v->e);
    v->state = 2;
    return v->val;
}

static double control(const char *key, double def)
{
    int i = find(key);
    return i < 0 ? def : var_value(i);
}

/* One run. Writes it to f when f is given; adds sum(weight x value x TIME STEP) over every
 * time step to *pay when pay is given. Returns 1 when the run is done, 0 when it failed. */
static int simulate(FILE *f, const int *pv, const double *pw, int np, double *pay)
{
    double t0, t1, dt, sp;
    long k, n, sk;
    int i, p;
    runid++;
    everr = 0;
    T = 0;
    for (i = 0; i < nv; i++) V[i].state = 0;
    t0 = control("initial time", 0);
    t1 = control("final time", 100);
    dt = control("time step", 1);
    sp = control("saveper", dt);
    if (everr || !(dt > 0) || !(t1 >= t0) || (t1 - t0) / dt > 1e7) return 0;
    n = (long)floor((t1 - t0) / dt + 1e-6);
    sk = lround(sp / dt);
    if (sk < 1) sk = 1;
    for (i = 0; i < nv; i++) V[i].state = 0;
    if (f) {
        fputs("Time", f);
        for (i = 0; i < nv; i++) fprintf(f, "\t%s", V[i].name);
        fputc('\n', f);
    }
    for (k = 0;; k++) {
        T = t0 + k * dt;
        for (i = 0; i < nv; i++) var_value(i);
        if (everr) return 0;
        if (f && k % sk == 0) {
            fprintf(f, "%.10g", T);
            for (i = 0; i < nv; i++) fprintf(f, "\t%.10g", V[i].val);
            fputc('\n', f);
        }
        for (p = 0; pay && p < np; p++) *pay += pw[p] * V[pv[p]].val * dt;
        if (k == n) return 1;
        for (i = 0; i < nv; i++)
            if (V[i].stock) V[i].rate = ev(V[i].e->k[0]);
        if (everr) return 0;
        for (i = 0; i < nv; i++) {
            if (V[i].stock) V[i].val += dt * V[i].rate;
            V[i].state = V[i].stock ? 2 : 0;
        }
    }
}

static int run_to_file(void)
{
    char *path;
    FILE *f;
    int ok;
    if (!nv) return 0;
    path = run_file(runname ? runname : "Current");
    f = open_path(path, "w");
    ok = f && simulate(f, NULL, NULL, 0, NULL);
    if (f && fclose(f)) ok = 0;
    if (f && !ok) remove(path);
    free(path);
    return ok;
}

/* ---------- the model ---------- */

static void free_model(void)
{
    int i;
    for (i = 0; i < nv; i++) {
        free(V[i].name);
        free(V[i].key);
        free_node(V[i].e);
    }
    free(V);
    V = NULL;
    nv = 0;
    free(model_path);
    model_path = NULL;
}

/* Reads the equations `name = expression ~ units ~ comment |`. Pieces that start with '*'
 * (group headers) and subscript range lines (a ':' and no '=') are skipped. */
static int load_model(const char *path)
{
    char *txt, *p, *piece;
    int ok = 1, cap = 0, i;
    free_model();
    nsites = 0;
    if (!(txt = read_file(path))) return 0;
    if ((p = strstr(txt, "\\\\\\---///"))) *p = 0;
    if ((p = strstr(txt, "{UTF-8}"))) memset(p, ' ', 7);
    for (p = txt; *p; p++)
        if (*p == '\\' && (p[1] == '\n' || p[1] == '\r')) *p = ' ';
    for (piece = txt; ok && piece;) {
        char *bar = strchr(piece, '|'), *tilde, *eq;
        if (bar) *bar = 0;
        if ((tilde = strchr(piece, '~'))) *tilde = 0;
        while (isspace((unsigned char)*piece)) piece++;
        eq = strchr(piece, '=');
        if (*piece && *piece != '*' && (eq || !strchr(piece, ':'))) {
            Var *v;
            if (!eq) { ok = 0; break; }
            if (nv == cap) V = realloc(V, (cap = cap * 2 + 64) * sizeof *V);
            v = memset(&V[nv++], 0, sizeof *V);
            v->name = canon(piece, eq - piece, 0);
            v->key = canon(piece, eq - piece, 1);
            P = eq + 1;
            perr = 0;
            v->e = expr();
            ws();
            if (perr || *P || !*v->key || find(v->key) != nv - 1) ok = 0;
            v->stock = v->e->op == F_INTEG;
            v->isconst = v->e->op == N_NUM;
        }
        piece = bar ? bar + 1 : NULL;
    }
    free(txt);
    for (i = 0; ok && i < nv; i++) ok = resolve(V[i].e, 1);
    if (!ok || !nv) { free_model(); return 0; }
    model_path = strdup(path);
    return 1;
}

/* SETVAL "Name = value": only a constant of the loaded model can be set */
static int setval(const char *s)
{
    const char *eq = strchr(s, '=');
    char *k, *num, *e, *c;
    double x;
    int i, bad;
    if (!eq || !nv) return 0;
    k = canon(s, eq - s, 1);
    i = find(k);
    free(k);
    num = trimdup(eq + 1);
    if (!strchr(num, '.'))      /* a decimal comma, as some cultures print numbers */
        for (c = num; *c; c++)
            if (*c == ',') *c = '.';
    x = strtod(num, &e);
    bad = e == num;
    free(num);
    if (i < 0 || !V[i].isconst || bad) return 0;
    V[i].set = 1;
    V[i].setv = x;
    return 1;
}

static int read_custom(const char *path)
{
    char *t = read_file(path), *l;
    int i;
    if (!t) return 0;
    for (i = 0; i < ngraphs; i++) free(graphs[i]);
    ngraphs = 0;
    for (l = strtok(t, "\r\n"); l; l = strtok(NULL, "\r\n")) {
        while (isspace((unsigned char)*l)) l++;
        if (!strncasecmp(l, ":GRAPH", 6) && isspace((unsigned char)l[6])) {
            graphs = realloc(graphs, (ngraphs + 1) * sizeof *graphs);
            graphs[ngraphs++] = canon(l + 6, strlen(l + 6), 1);
        }
    }
    free(t);
    return 1;
}

/* ---------- optimisation ---------- */

/* The file beside the loaded model with its base name and the extension ext */
static char *sibling(const char *ext)
{
    const char *dot = extension(model_path);
    size_t n = dot ? (size_t)(dot - model_path) : strlen(model_path);
    char *r = malloc(n + strlen(ext) + 1);
    memcpy(r, model_path, n);
    strcpy(r + n, ext);
    return r;
}

#define MAXP 64

static double payoff(const int *pv, const double *x, int np, const int *wv, const double *w,
                     int nw)
{
    double pay = 0;
    int p;
    for (p = 0; p < np; p++) {
        V[pv[p]].set = 1;
        V[pv[p]].setv = x[p];
    }
    if (!simulate(NULL, wv, w, nw, &pay) || pay != pay) return -HUGE_VAL;
    return pay;
}

/* .voc lines `low <= Name <= high` or `low <= Name = start <= high`; .vpd lines `Name/weight`.
 * A coordinate search: two sweeps over each range on an 11-point grid, then three sweeps on
 * ever finer grids around the best value. The best values stay set as the constants and the
 * best run is written under the run name. */
static int optimize(void)
{
    int pv[MAXP], wv[MAXP], np = 0, nw = 0, ok, s, p, g;
    double lo[MAXP], hi[MAXP], x[MAXP], w[MAXP], best;
    char *voc, *vpd, *a, *b, *l, *c;
    if (!nv) return 0;
    voc = sibling(".voc");
    vpd = sibling(".vpd");
    a = read_file(voc);
    b = read_file(vpd);
    free(voc);
    free(vpd);
    ok = a && b;
    if (ok) {
        int depth = 0;
        for (c = a; *c; c++) {  /* blank out {comments} */
            if (*c == '{') depth++;
            if (depth) {
                if (*c == '}') depth--;
                if (*c != '\n') *c = ' ';
            }
        }
    }
    for (l = ok ? strtok(a, "\r\n") : NULL; l; l = strtok(NULL, "\r\n")) {
        char *m, *h, *eq, *k;
        double L, H;
        int i;
        while (isspace((unsigned char)*l)) l++;
        if (*l == ':' || !(m = strstr(l, "<=")) || !(h = strstr(m + 2, "<="))) continue;
        *h = 0;
        L = strtod(l, NULL);
        H = strtod(h + 2, NULL);
        eq = strchr(m + 2, '=');
        k = canon(m + 2, (eq ? eq : h) - (m + 2), 1);
        i = find(k);
        free(k);
        if (i < 0 || !V[i].isconst || np == MAXP || !(L <= H)) { ok = 0; break; }
        pv[np] = i;
        lo[np] = L;
        hi[np] = H;
        x[np] = eq ? strtod(eq + 1, NULL) : V[i].set ? V[i].setv : V[i].e->num;
        x[np] = x[np] < L ? L : x[np] > H ? H : x[np];
        np++;
    }
    for (l = ok ? strtok(b, "\r\n") : NULL; l; l = strtok(NULL, "\r\n")) {
        char *slash, *k;
        int i;
        while (isspace((unsigned char)*l)) l++;
        if (!*l || *l == '*' || *l == ':' || !(slash = strrchr(l, '/'))) continue;
        k = canon(l, slash - l, 1);
        i = find(k);
        free(k);
        if (i < 0 || nw == MAXP) { ok = 0; break; }
        wv[nw] = i;
        w[nw++] = strtod(slash + 1, NULL);
    }
    free(a);
    free(b);
    if (!ok) return 0;
    best = payoff(pv, x, np, wv, w, nw);
    for (s = 0; s < 5; s++) {
        for (p = 0; p < np; p++) {
            double from = lo[p], to = hi[p];
            if (s >= 2) {
                double half = (hi[p] - lo[p]) / 10 * pow(0.2, s - 2);
                from = x[p] - half > lo[p] ? x[p] - half : lo[p];
                to = x[p] + half < hi[p] ? x[p] + half : hi[p];
            }
            for (g = 0; g <= 10; g++) {
                double old = x[p], y;
                x[p] = from + (to - from) * g / 10;
                y = payoff(pv, x, np, wv, w, nw);
                if (y > best) best = y; else x[p] = old;
            }
        }
    }
    for (p = 0; p < np; p++) {
        V[pv[p]].set = 1;
        V[pv[p]].setv = x[p];
    }
    return run_to_file();
}

/* ---------- the exported functions ---------- */

int vensim_command(const char *cmd)
{
    char *arg;
    int r;
    if (!cmd) return 0;
    while (isspace((unsigned char)*cmd)) cmd++;
#define IS(prefix) (!strncasecmp(cmd, prefix, strlen(prefix)) && (arg = trimdup(cmd + strlen(prefix))))
    if (IS("SPECIAL>LOADMODEL|")) r = load_model(arg);
    else if (IS("SPECIAL>CLEARRUNS")) r = 1;
    else if (IS("SPECIAL>READCUSTOM|")) r = read_custom(arg);
    else if (IS("SIMULATE>RUNNAME|")) {
        r = *arg != 0;
        if (r) { free(runname); runname = strdup(arg); }
    }
    else if (IS("SIMULATE>SETVAL|")) r = setval(arg);
    else if (IS("MENU>RUN_OPTIMIZE")) r = optimize();
    else if (IS("MENU>RUN")) r = (!*arg || *arg == '|') && run_to_file();
    else return 0;
#undef IS
    free(arg);
    return r;
}

int vensim_be_quiet(int quiet) { (void)quiet; return 1; }

int vensim_set_parent_window(int window, int r1, int r2)
{
    (void)window; (void)r1; (void)r2;
    return 1;
}

int vensim_show_sketch(int sketchnum, int wantscroll, int zoompercent, void *pwnd)
{
    (void)sketchnum; (void)wantscroll; (void)zoompercent; (void)pwnd;
    return 1;
}

int vensim_tool_command(const char *cmd, void *window, int aswiptype)
{
    char *k;
    int i, found = 0;
    (void)window; (void)aswiptype;
    if (!cmd || strncasecmp(cmd, "CUSTOM>", 7)) return 0;
    k = canon(cmd + 7, strlen(cmd + 7), 1);
    for (i = 0; i < ngraphs && !found; i++) found = !strcmp(graphs[i], k);
    free(k);
    return found;
}

static int wild(const char *p, const char *s)
{
    if (!*p) return !*s;
    if (*p == '*') return wild(p + 1, s) || (*s && wild(p, s + 1));
    return *s && tolower((unsigned char)*p) == tolower((unsigned char)*s) && wild(p + 1, s + 1);
}

/* The names matching filter, each ended by a NUL, the list by one more NUL. Time comes first. */
int vensim_get_varnames(const char *filter, int vartype, char *buf, int buflen)
{
    char *list;
    int i, len = 0, n;
    (void)vartype;
    if (!filter || !*filter) filter = "*";
    for (i = -1; i < nv; i++) len += strlen(i < 0 ? "Time" : V[i].name) + 1;
    list = malloc(len + 1);
    len = 0;
    for (i = nv ? -1 : 0; i < nv; i++) {
        const char *name = i < 0 ? "Time" : V[i].name;
        if (wild(filter, name)) {
            strcpy(list + len, name);
            len += strlen(name) + 1;
        }
    }
    list[len++] = 0;
    if (buf && buflen > 0) {
        n = buflen < len ? buflen : len;
        memcpy(buf, list, n);
        free(lastlist);
        lastlist = malloc(n);
        memcpy(lastlist, list, n);
        lastlen = n;
    }
    free(list);
    return len;
}

/* Copies the name at full + pos. `full` is the caller's own copy of the list, which may end at
 * its first NUL: when it starts with the first name of the list written last, that saved list
 * is walked instead; otherwise nothing past strlen(full) is read. */
int vensim_get_substring(const char *full, int frompos, char *buf, int buflen)
{
    const char *src = full;
    int lim, n;
    if (!full || frompos < 0) return 0;
    lim = strlen(full);
    if (lastlist) {
        int l0 = strnlen(lastlist, lastlen);
        if (l0 > 0 && lim >= l0 && !memcmp(full, lastlist, l0)) src = lastlist, lim = lastlen;
    }
    if (frompos >= lim || !src[frompos]) return 0;
    n = strnlen(src + frompos, lim - frompos);
    if (buf && buflen > 0) {
        int c = n < buflen - 1 ? n : buflen - 1;
        memcpy(buf, src + frompos, c);
        buf[c] = 0;
    }
    return n + 1;
}

/* Reads the run file: the column of varname and of tname (Time when tname is no column). */
int vensim_get_data(const char *filename, const char *varname, const char *tname, float *vals,
                    float *tvals, int maxn)
{
    char *path, *t, *h, *p, *kv, *kt;
    int cv = -1, ct = -1, c, n = 0;
    if (!filename || !varname) return 0;
    path = run_file(filename);
    t = read_file(path);
    free(path);
    if (!t) return 0;
    if (!(p = strchr(t, '\n'))) { free(t); return 0; }
    *p++ = 0;
    kv = canon(varname, strlen(varname), 1);
    kt = canon(tname ? tname : "time", tname ? strlen(tname) : 4, 1);
    for (h = t, c = 0; h; c++) {
        char *tab = strchr(h, '\t'), *k;
        if (tab) *tab = 0;
        k = canon(h, strlen(h), 1);
        if (cv < 0 && !strcmp(k, kv)) cv = c;
        if (ct < 0 && !strcmp(k, kt)) ct = c;
        free(k);
        h = tab ? tab + 1 : NULL;
    }
    free(kv);
    free(kt);
    if (ct < 0) ct = 0;
    while (cv >= 0 && n < maxn) {
        double x = 0, tv = 0, d;
        char *e;
        for (c = 0;;) {
            d = strtod(p, &e);
            if (e == p) break;
            if (c == cv) x = d;
            if (c == ct) tv = d;
            c++;
            p = e;
            if (*p != '\t') break;
            p++;
        }
        if (c <= cv) break;
        if (vals) vals[n] = (float)x;
        if (tvals) tvals[n] = (float)tv;
        n++;
        p += strcspn(p, "\n");
        if (*p) p++;
    }
    free(t);
    return n;
}
