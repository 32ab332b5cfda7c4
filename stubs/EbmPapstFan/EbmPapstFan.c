/*
 * Stand-in for the native fan library EbmPapstFan.dll, which cannot be had here.
 * Built into libEbmPapstFan.so beside each program; Mono resolves DllImport("EbmPapstFan.dll")
 * to it. It reads invented fan data from <folder>/fans.xml (sample: data/fans.xml) and computes
 * with a simple fan model; see ../../README.md. Written from the VB callers alone.
 */
#define _GNU_SOURCE
#include <locale.h>
#include <math.h>
#include <stdarg.h>
#include <stdio.h>
#include <stdlib.h>
#include <string.h>
#include <sys/stat.h>

#define MAX_FANS 64
#define RESULT_MAX 3999

static char *fans[MAX_FANS]; /* one <fan .../> line each */
static int fan_count;

/* Numbers are read and written with '.', whatever the process locale says. */
static locale_t c_locale(void)
{
    static locale_t loc;
    if (!loc)
        loc = newlocale(LC_ALL_MASK, "C", (locale_t)0);
    return loc;
}

/* Copies the text of attribute name of a fan line into buf; returns buf, "" when absent. */
static const char *attr(const char *fan, const char *name, char *buf, size_t size)
{
    size_t len = strlen(name);
    const char *p = fan;
    buf[0] = '\0';
    while ((p = strstr(p, name)) != NULL) {
        if (p > fan && (p[-1] == ' ' || p[-1] == '\t') && p[len] == '=' && p[len + 1] == '"') {
            const char *start = p + len + 2, *end = strchr(start, '"');
            size_t n = end ? (size_t)(end - start) : strlen(start);
            if (n >= size)
                n = size - 1;
            memcpy(buf, start, n);
            buf[n] = '\0';
            break;
        }
        p += len;
    }
    return buf;
}

static void clear_fans(void)
{
    for (int i = 0; i < fan_count; i++)
        free(fans[i]);
    fan_count = 0;
}

/* The result text, written in place into the caller's buffer of 4000 characters. */
typedef struct {
    char text[RESULT_MAX + 1];
    size_t len;
} Result;

static void put(Result *r, const char *fmt, ...)
{
    va_list ap;
    locale_t old = uselocale(c_locale());
    va_start(ap, fmt);
    if (r->len < RESULT_MAX) {
        int n = vsnprintf(r->text + r->len, RESULT_MAX + 1 - r->len, fmt, ap);
        if (n > 0)
            r->len = r->len + (size_t)n > RESULT_MAX ? RESULT_MAX : r->len + (size_t)n;
    }
    va_end(ap);
    uselocale(old);
}

static void hand_back(const Result *r, char **buffer)
{
    if (buffer && *buffer) {
        memcpy(*buffer, r->text, r->len);
        (*buffer)[r->len] = '\0';
    }
}

/* Writes <folder>/<name> into buf; the folder may end in '/'. */
static void path_in(char *buf, size_t size, const char *folder, const char *name)
{
    size_t len = strlen(folder);
    snprintf(buf, size, "%s%s%s", folder, len && folder[len - 1] == '/' ? "" : "/", name);
}

int SET_XML_PATH_PC(const char *path)
{
    char file[4096], line[8192];
    clear_fans();
    if (!path)
        return 1;
    path_in(file, sizeof file, path, "fans.xml");
    FILE *f = fopen(file, "r");
    if (!f)
        return 1;
    while (fan_count < MAX_FANS && fgets(line, sizeof line, f))
        if (strstr(line, "<fan "))
            fans[fan_count++] = strdup(line);
    fclose(f);
    return 0;
}

int GET_PRODUCTS_PC(char **buffer)
{
    Result r = {0};
    char id[256], type[256];
    for (int i = 0; i < fan_count; i++)
        put(&r, "%s;%s;", attr(fans[i], "id", id, sizeof id), attr(fans[i], "type", type, sizeof type));
    hand_back(&r, buffer);
    return fan_count;
}

/* ---- requests: ';'-separated fields ---- */

#define MAX_FIELDS 40

typedef struct {
    char text[4096];
    char *field[MAX_FIELDS];
    int count;
} Request;

static void split(Request *q, const char *text)
{
    snprintf(q->text, sizeof q->text, "%s", text ? text : "");
    q->count = 0;
    for (char *p = q->text; q->count < MAX_FIELDS;) {
        q->field[q->count++] = p;
        p = strchr(p, ';');
        if (!p)
            break;
        *p++ = '\0';
    }
}

static const char *field(const Request *q, int i)
{
    return i < q->count ? q->field[i] : "";
}

/* Reads text as a number with ',' or '.' as decimal separator into *v; an empty text keeps *v,
   the default. Returns 0 when the text is not a number. */
static int parse_number(const char *text, double *v)
{
    char buf[128], *end;
    while (*text == ' ')
        text++;
    if (!*text)
        return 1;
    snprintf(buf, sizeof buf, "%s", text);
    for (char *p = buf; *p; p++)
        if (*p == ',')
            *p = '.';
    double d = strtod_l(buf, &end, c_locale());
    while (*end == ' ')
        end++;
    if (end == buf || *end)
        return 0;
    *v = d;
    return 1;
}

/* Reads fields first.. of q into the numbers given (each holding its default); 0 when one is not a number. */
static int numbers(const Request *q, int first, int n, double **v)
{
    for (int i = 0; i < n; i++)
        if (!parse_number(field(q, first + i), v[i]))
            return 0;
    return 1;
}

/* ---- the fan data ---- */

static const char *find_fan(const char *id)
{
    char buf[256];
    for (int i = 0; i < fan_count; i++)
        if (id && strcmp(attr(fans[i], "id", buf, sizeof buf), id) == 0)
            return fans[i];
    return NULL;
}

static double num(const char *fan, const char *name)
{
    char buf[256];
    return strtod_l(attr(fan, name, buf, sizeof buf), NULL, c_locale());
}

/* ---- the model: all data at full speed nmax and rho0 ---- */

#define RHO0 1.2

typedef struct {
    double rho, V, r, U, n, pd, psf, pf, Po, Pe, Md, uc, eta_e, eta_es, eta_r, eta_rs, eta_o, I;
    double lwa_io, lwa_side, band_in[8], band_out[8], lw_in, lw_out, lw_io;
} Point;

static double density(double rho, double T, double h)
{
    return rho > 0 ? rho : 1.293 * 273.15 / (273.15 + T) * exp(-h / 8435);
}

static double dynamic_pressure(const char *fan, double rho, double V)
{
    double c = V / 3600 / num(fan, "area");
    return rho / 2 * c * c;
}

/* The point at flow V [m3/h] on the fan's curve at speed ratio r; U is the supply voltage. */
static void model(const char *fan, double rho, double V, double r, double U, Point *p)
{
    char buf[256];
    double qmax = num(fan, "qmax"), pmax = num(fan, "pmax"), po0 = num(fan, "po0"), pomax = num(fan, "pomax");
    double x = V / (r * qmax), load = po0 + (pomax - po0) * x, flow = V / 3600;
    memset(p, 0, sizeof *p);
    p->rho = rho;
    p->V = V;
    p->r = r;
    p->U = U;
    p->n = r * num(fan, "nmax");
    p->pd = dynamic_pressure(fan, rho, V);
    p->psf = pmax * rho / RHO0 * (r * r - (V / qmax) * (V / qmax));
    p->pf = p->psf + p->pd;
    p->Po = rho / RHO0 * r * r * r * load;
    p->eta_o = num(fan, "etamot");
    p->Pe = p->Po / (p->eta_o / 100);
    p->Md = p->Po / (2 * M_PI * p->n / 60) * 100;
    p->uc = 10 * r;
    p->eta_e = flow * p->pf / p->Pe * 100;
    p->eta_es = flow * p->psf / p->Pe * 100;
    p->eta_r = flow * p->pf / p->Po * 100;
    p->eta_rs = flow * p->psf / p->Po * 100;
    p->I = p->Pe / (U * num(fan, "cosphi") * (num(fan, "phases") == 3 ? sqrt(3) : 1));
    p->lwa_io = num(fan, "lwa") + 50 * log10(r) + 10 * log10(load / pomax);
    p->lwa_side = p->lwa_io - 10 * log10(2);
    const char *s = attr(fan, "spectrum", buf, sizeof buf);
    double sum = 0;
    for (int k = 0; k < 8; k++) {
        char *end;
        p->band_in[k] = p->band_out[k] = p->lwa_side + strtod_l(s, &end, c_locale());
        s = end;
        sum += pow(10, p->band_in[k] / 10);
    }
    p->lw_in = p->lw_out = 10 * log10(sum);
    p->lw_io = 10 * log10(pow(10, p->lw_in / 10) + pow(10, p->lw_out / 10));
}

/* The operating point at flow V and pressure p (option 0: static, 1: total): 0, 3 or 4. */
static int operating_point(const char *fan, double rho, double V, double p, double option, double U, Point *pt)
{
    if (V <= 0 || rho <= 0 || (option != 0 && option != 1))
        return 3;
    double psf = option == 1 ? p - dynamic_pressure(fan, rho, V) : p;
    double q = V / num(fan, "qmax"), r2 = psf * RHO0 / (rho * num(fan, "pmax")) + q * q;
    if (!(r2 > 0))
        return 3;
    if (r2 > 1)
        return 4;
    model(fan, rho, V, sqrt(r2), U, pt);
    return 0;
}

/* Result fields 0 to 35 of GET_CCSI_DATA (GET_FAN_CURVE has 0 to 31). */
static void point_fields(const Point *p, double f[36])
{
    double head[] = {p->n, p->Pe, p->I, p->eta_e, p->uc, p->Md, p->eta_o, p->lwa_io, p->lwa_side, p->lwa_side};
    double tail[] = {p->pf, p->psf, p->V, p->lw_in, p->lw_out, p->lw_io, p->eta_es, p->Po, p->eta_r, p->eta_rs};
    memcpy(f, head, sizeof head);
    memcpy(f + 10, p->band_in, sizeof p->band_in);
    memcpy(f + 18, p->band_out, sizeof p->band_out);
    memcpy(f + 26, tail, sizeof tail);
}

/* Looks up the fan of the request's first field and reads the operating point of fields 1 to 7
   (option, mounting, rho, h, T, p, V in m3/s) and, with_voltage, the supply voltage of field 8:
   the error code. */
static int request_point(const Request *q, const char **fan, int with_voltage, Point *pt)
{
    double option = 0, mounting = 0, rho = 0, h = 0, T = 20, p = 0, V = 0, U = 0;
    double *v[] = {&option, &mounting, &rho, &h, &T, &p, &V, &U};
    if (!fan_count)
        return 1;
    if (!(*fan = find_fan(field(q, 0))))
        return 2;
    if (!numbers(q, 1, with_voltage ? 8 : 7, v))
        return 3;
    return operating_point(*fan, density(rho, T, h), V * 3600, p, option, U > 0 ? U : num(*fan, "voltage"), pt);
}

/* ---- operating-point entry points ---- */

static void put_fields(Result *r, const double *f, int count, int code)
{
    for (int i = 0; i < count; i++)
        put(r, "%.2f;", code ? 0.0 : f[i]);
}

int GET_CCSI_DATA(const char *request, char **buffer)
{
    static const char *texts[] = {"voltageRange", "pinRated", "currentRated", "nmax", "motorType", "area",
                                  "frequency", "insulationClass", "protectionClass", "erpClass", "motorProtection",
                                  "humidityClass", "cosphi", "poles", "wiring", "etaErp", "voltage", "phases",
                                  "mass", "blades", "frameSize", "tmax", "tmin"};
    Request q;
    Result r = {0};
    Point pt;
    double f[36];
    const char *fan = NULL;
    char buf[256];
    split(&q, request);
    int code = request_point(&q, &fan, 1, &pt);
    if (!code)
        point_fields(&pt, f);
    put_fields(&r, f, 36, code);
    for (size_t i = 0; i < sizeof texts / sizeof *texts; i++)
        put(&r, "%s;", fan ? attr(fan, texts[i], buf, sizeof buf) : "");
    hand_back(&r, buffer);
    return code;
}

/* The chart stand-in: <folder>/<id>.csv with V and the chosen quantities along the curve. */
static void write_chart(const char *folder, const char *fan, const Request *q, const Point *pt)
{
    static const char *tokens[] = {"psf", "Pe", "n", "eta_e", "eta_se", "I", "LwA_in", "LwA_out"};
    char path[4096], name[300], id[256];
    int chosen[8], count = 0;
    snprintf(name, sizeof name, "%s.csv", attr(fan, "id", id, sizeof id));
    path_in(path, sizeof path, folder, name);
    FILE *f = fopen(path, "w");
    if (!f)
        return;
    locale_t old = uselocale(c_locale());
    fputs("V;", f);
    for (int t = 10; t < 18; t++)
        for (int k = 0; k < 8; k++)
            if (strcmp(field(q, t), tokens[k]) == 0) {
                chosen[count++] = k;
                fprintf(f, "%s;", tokens[k]);
            }
    fputs("\n", f);
    for (int i = 0; i <= 20; i++) {
        Point p;
        model(fan, pt->rho, pt->r * num(fan, "qmax") * i / 20, pt->r, pt->U, &p);
        double values[] = {p.psf, p.Pe, p.n, p.eta_e, p.eta_es, p.I, p.lwa_side, p.lwa_side};
        fprintf(f, "%.2f;", p.V);
        for (int k = 0; k < count; k++)
            fprintf(f, "%.2f;", values[chosen[k]]);
        fputs("\n", f);
    }
    uselocale(old);
    fclose(f);
}

int GET_FAN_CURVE(const char *request, char **buffer)
{
    Request q;
    Result r = {0};
    Point pt;
    double f[36], B = INFINITY, H = INFINITY;
    double *size[] = {&B, &H};
    const char *fan = NULL;
    struct stat folder;
    split(&q, request);
    int code = request_point(&q, &fan, 0, &pt);
    if (code == 0 || code == 4) {
        if (!numbers(&q, 8, 2, size))
            code = 3;
        else if (num(fan, "width") > B || num(fan, "height") > H)
            code = 5;
    }
    if (!code) {
        point_fields(&pt, f);
        if (stat(field(&q, 18), &folder) == 0 && S_ISDIR(folder.st_mode))
            write_chart(field(&q, 18), fan, &q, &pt);
    }
    put_fields(&r, f, 32, code);
    hand_back(&r, buffer);
    return code;
}

int GET_CALCULATION_FANMOTOR(int s1, int s2, const double *input, const char *key, int z1, int z2, double *output)
{
    Point p;
    const char *fan = NULL;
    int code = !fan_count ? 1 : !(fan = find_fan(key)) ? 2 : 0;
    (void)s1, (void)s2, (void)z1, (void)z2;
    if (!code)
        code = operating_point(fan, density(input[2], input[3], input[4]), input[5],
                               input[0] == 1 ? input[8] : input[7], input[0], num(fan, "voltage"), &p);
    memset(output, 0, 43 * sizeof *output);
    output[0] = code;
    if (code)
        return code;
    double head[] = {code, input[0], p.n, p.eta_e, p.eta_es, p.eta_o, input[6], p.psf, p.pf, p.Pe / 1000, p.I,
                     num(fan, "istart"), num(fan, "tstart") * p.r * p.r, p.lw_io, p.lw_out, p.lw_in};
    double nozzle = p.V / 3600 / num(fan, "nozzle");
    double tail[] = {p.eta_r, p.Po / 1000, p.rho / 2 * nozzle * nozzle, num(fan, "frequency") * p.r,
                     num(fan, "frequency"), num(fan, "mindist"), p.uc, p.Pe / (num(fan, "etavfd") / 100) / 1000,
                     p.lwa_io, p.lwa_side, p.lwa_side};
    memcpy(output, head, sizeof head);
    memcpy(output + 16, p.band_out, sizeof p.band_out);
    memcpy(output + 24, p.band_in, sizeof p.band_in);
    memcpy(output + 32, tail, sizeof tail);
    return code;
}

/* ---- dimensions and search ---- */

int GET_DIMENSIONS_PC(const char *request, const char *separator, char **buffer)
{
    Request q, dims;
    Result r = {0};
    char buf[1024];
    const char *fan;
    split(&q, request);
    if (!fan_count)
        return 1;
    if (!(fan = find_fan(field(&q, 0))))
        return 2;
    split(&dims, attr(fan, "dims", buf, sizeof buf));
    for (int i = 0; i < dims.count; i++)
        put(&r, "%s%s", dims.field[i], separator ? separator : "");
    hand_back(&r, buffer);
    return 0;
}

int SEARCH_PRODUCTS(const char *request, char **buffer)
{
    Request q;
    Result r = {0};
    Point pt;
    char id[256], type[256];
    double V = 0, p = 0, tol = 0, rho = 0, B = INFINITY, H = INFINITY;
    double *v[] = {&V, &p, &tol, &rho, &B, &H};
    int found = 0;
    split(&q, request);
    if (numbers(&q, 0, 6, v)) {
        rho = density(rho, 20, 0);
        for (int i = 0; i < fan_count; i++) {
            const char *fan = fans[i];
            double full = num(fan, "pmax") * rho / RHO0 * (1 - pow(V / num(fan, "qmax"), 2));
            if (operating_point(fan, rho, V, p, 0, num(fan, "voltage"), &pt) == 0 && full <= p * (1 + tol / 100) &&
                num(fan, "width") <= B && num(fan, "height") <= H) {
                put(&r, "%s;%s;%.2f;%.2f;%.2f;0;", attr(fan, "id", id, sizeof id), attr(fan, "type", type, sizeof type),
                    pt.n, pt.Pe, pt.eta_e);
                found++;
            }
        }
    }
    hand_back(&r, buffer);
    return found;
}

/* ---- polynomials of the full-speed curve ---- */

enum { PSF, SPEED, PF, ETA_ES, PE, CURRENT, TORQUE, ETA_O, LPA, LWA, LW };

static double quantity(const Point *p, int which)
{
    double values[] = {p->psf, p->n, p->pf, p->eta_es, p->Pe, p->I, p->Md, p->eta_o, p->lwa_io - 8, p->lwa_io, p->lw_io};
    return values[which];
}

/* Least squares polynomial c[0..d] (c[k] for t^k) through m points, by Householder QR. */
static void fit(const double *t, const double *y, int m, int d, double *c)
{
    int n = d + 1;
    double a[41][11], b[41], v[41];
    for (int i = 0; i < m; i++) {
        for (int k = 0; k < n; k++)
            a[i][k] = pow(t[i], k);
        b[i] = y[i];
    }
    for (int k = 0; k < n; k++) {
        double norm = 0, vv = 0, s;
        for (int i = k; i < m; i++)
            norm += a[i][k] * a[i][k];
        norm = sqrt(norm);
        for (int i = k; i < m; i++)
            v[i] = a[i][k];
        v[k] += a[k][k] > 0 ? norm : -norm;
        for (int i = k; i < m; i++)
            vv += v[i] * v[i];
        if (vv == 0)
            continue;
        for (int j = k; j < n; j++) {
            s = 0;
            for (int i = k; i < m; i++)
                s += v[i] * a[i][j];
            for (int i = k; i < m; i++)
                a[i][j] -= 2 * s / vv * v[i];
        }
        s = 0;
        for (int i = k; i < m; i++)
            s += v[i] * b[i];
        for (int i = k; i < m; i++)
            b[i] -= 2 * s / vv * v[i];
    }
    for (int k = n - 1; k >= 0; k--) {
        double s = b[k];
        for (int j = k + 1; j < n; j++)
            s -= a[k][j] * c[j];
        c[k] = s / a[k][k];
    }
}

/* "id;grade;rho;": the coefficients in V [m3/h], highest power first. */
static int graph(const char *request, char **buffer, int which)
{
    Request q;
    Result r = {0};
    Point p;
    const char *fan;
    double grade = 0, rho = 1.2, t[41], y[41], c[11];
    double *v[] = {&grade, &rho};
    split(&q, request);
    if (!fan_count)
        return 1;
    if (!(fan = find_fan(field(&q, 0))))
        return 2;
    if (!numbers(&q, 1, 2, v) || grade != floor(grade) || grade < 1 || grade > 10 || rho <= 0)
        return 3;
    double qmax = num(fan, "qmax");
    for (int i = 0; i <= 40; i++) {
        t[i] = i / 40.0;
        model(fan, rho, t[i] * qmax, 1, num(fan, "voltage"), &p);
        y[i] = quantity(&p, which);
    }
    fit(t, y, 41, (int)grade, c);
    for (int k = (int)grade; k >= 0; k--)
        put(&r, "%.10g;", c[k] / pow(qmax, k));
    hand_back(&r, buffer);
    return 0;
}

int GET_GRAPH_PFA_PC(const char *request, char **buffer) { return graph(request, buffer, PSF); }
int GET_GRAPH_N_PC(const char *request, char **buffer) { return graph(request, buffer, SPEED); }
int GET_GRAPH_PT_PC(const char *request, char **buffer) { return graph(request, buffer, PF); }
int GET_GRAPH_ETA_PC(const char *request, char **buffer) { return graph(request, buffer, ETA_ES); }
int GET_GRAPH_POWER_PC(const char *request, char **buffer) { return graph(request, buffer, PE); }
int GET_GRAPH_I_PC(const char *request, char **buffer) { return graph(request, buffer, CURRENT); }
int GET_GRAPH_MD_PC(const char *request, char **buffer) { return graph(request, buffer, TORQUE); }
int GET_GRAPH_META_PC(const char *request, char **buffer) { return graph(request, buffer, ETA_O); }
int GET_GRAPH_SOUNDPRESSURE_PC(const char *request, char **buffer) { return graph(request, buffer, LPA); }
int GET_GRAPH_SOUNDPOWER_PC(const char *request, char **buffer) { return graph(request, buffer, LWA); }
int GET_GRAPH_RPM_PC(const char *request, char **buffer) { return graph(request, buffer, SPEED); }
int GET_GRAPH_SOUND_PC(const char *request, char **buffer) { return graph(request, buffer, LW); }
