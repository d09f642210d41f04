using System;
using System.Diagnostics;

namespace DORVOLIO.Winforms;

/// <summary>
/// Backing fields of the SettingsBase properties that the other slices read and write, and the
/// switch that keeps Save from writing.
/// </summary>
public partial class SettingsBase
{
    /// <summary>
    /// While true, Save writes nothing; GetSettings turns it off once a loaded instance is complete.
    /// </summary>
    [System.Text.Json.Serialization.JsonIgnore]
    [FreeSql.DataAnnotations.Column(IsIgnore = true)]
    public bool SkipSaveSettings { get; set; }

    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private string xi;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private string xj;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private string xk;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private string xl;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private string xm;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private string xn;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private string xo;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private string xp;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private string xq;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private string xr;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private string xs;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private string xt;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private string xu;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private string xv;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private string xw;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private string xx;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private string xy;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool xz;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private string ya;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private string yb;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private string yc;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private string yd;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool ye;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private string yf;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private string yg;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private string yh;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private string yi;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private string yj;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private string yk;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private string yl;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private string ym;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private string yn;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool yo;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool yp;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool yq;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private string yr;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool ys;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private string yt;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private int yv;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private string yw;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private string yx;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private string yy;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool yz;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool za;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool zb;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool zc;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool ze;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool zf;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool zg;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool zh;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool zi;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool zj;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool zk;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool zl;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool zm;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private int zn;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private int zo;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private float zp;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private float zq;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private float zr;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private float zs;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private float zt;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private float zu;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool zv;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool zw;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool zx;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private int zy;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private int zz;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool aaa;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool aab;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool aac;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool aad;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool aae;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool aaf;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool aag;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private string aai;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private string aaj;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool aak;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private decimal aal;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private decimal aam;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool aan;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool aao;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool aap;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool aaq;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool aar;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private string aas;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool aat;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool aau;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool aav;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool aaw;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool aax;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool aay;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool aaz;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool aba;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool abb;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool abc;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private string abd;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool abe;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private string abf;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool abg;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool abh;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool abi;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool abj;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private decimal abk;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool abl;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool abm;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool abn;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private decimal abo;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private string abp;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool abq;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private int abr;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool abs;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool abt;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool abu;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private string abv;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool abw;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool abx;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool aby;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private int abz;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private int aca;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool acb;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool acc;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool acd;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool ace;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool acf;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool acg;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool ach;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool aci;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool acj;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private int ack;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool acm;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool acn;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private decimal aco;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool acp;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool acq;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool acr;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool acs;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private string act;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool acu;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool acv;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private string acw;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private string acx;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool acy;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool acz;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool ada;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool adb;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private int adc;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool ade;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private decimal adf;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private decimal adg;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private decimal adh;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool adi;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool adj;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool adk;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private decimal adl;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool adm;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private decimal adn;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool ado;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private string adp;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool adq;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool adr;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private string ads;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private decimal adt;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private string adu;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private string adv;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool adw;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool adx;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool ady;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private string adz;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool aea;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool aeb;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool aec;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool aed;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private string aee;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool aef;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private decimal aeg;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool aeh;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool aei;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool aej;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool aek;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool ael;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool aem;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool aen;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private int aeo;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool aep;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private string aeq;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private string aer;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private string aes;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool aet;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private string aeu;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool aev;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool aew;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private string aex;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private string aey;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool aez;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool afa;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private decimal afb;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool afc;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool afd;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool afe;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private decimal aff;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private decimal afg;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private string afh;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool afi;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private string afj;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool afk;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool afl;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool afm;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private decimal afn;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private string afo;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool afp;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private decimal afq;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private decimal afr;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool afs;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private string aft;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool afu;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool afv;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool afw;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool afx;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool afy;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool afz;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool aga;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool agb;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private string agc;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private string agd;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool age;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool agf;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool agg;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool agh;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool agi;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private string agj;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool agk;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool agl;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool agm;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool agn;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool ago;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool agp;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool agq;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private float agr;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool ags;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private decimal agt;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private decimal agu;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private decimal agv;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private decimal agw;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private decimal agx;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private decimal agy;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool agz;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private string aha;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool ahb;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool ahc;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool ahd;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private string ahe;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private decimal ahf;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool ahg;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool ahh;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private string ahi;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private string ahj;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool ahk;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool ahl;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool ahm;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool ahn;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool aho;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool ahp;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool ahq;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool ahr;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool ahs;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private string aht;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private string ahu;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private string ahv;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private decimal ahw;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private decimal ahx;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool ahy;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool ahz;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool aia;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool aib;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool aic;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool aid;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool aie;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private string aig;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool aih;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool aii;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private string aij;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private string aik;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool ail;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool aim;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool ain;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool aio;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool aip;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private decimal aiq;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private string air;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private string ais;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool ait;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool aiu;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private string aiv;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool aiw;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool aix;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private string aiy;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool aiz;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool aja;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private string ajb;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private int ajc;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private string ajd;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private decimal aje;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool ajf;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool ajg;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool ajh;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool aji;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool ajj;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool ajk;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool ajl;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool ajm;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private decimal ajn;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool ajo;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool ajp;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool ajq;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private decimal ajr;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool ajs;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool ajt;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool aju;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool ajv;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool ajw;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private string ajx;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool ajy;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool ajz;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private string aka;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool akb;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool akc;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool akd;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private string ake;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool akf;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool akg;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool akh;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool aki;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool akj;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private string akk;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool akl;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool akm;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool akn;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private string ako;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool akp;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private string akq;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool akr;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool aks;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool akt;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private string aku;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private string akv;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool akw;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool akx;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool aqn;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private decimal aqo;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private decimal aqp;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private string aqq;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private string aqr;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private string aqs;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private string aqt;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private string aqu;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool aqv;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private string aqw;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool aqx;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool aqy;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool aqz;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private string ara;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private string arb;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool arc;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private decimal ard;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool are;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private string arf;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private string arg;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private string arh;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool ari;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool arj;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool ark;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool arl;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool arm;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool arn;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool aro;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool arp;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private string arq;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool arr;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool ars;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool art;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool aru;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool arv;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private decimal arw;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool arx;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool ary;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool arz;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool asa;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool asb;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool asc;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool asd;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool ase;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private string asf;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool asg;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private decimal ash;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private decimal asi;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool asj;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private string ask;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool asl;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool asm;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool asn;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool aso;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool asp;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private string asq;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool asr;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool ass;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool ast;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool asu;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool asv;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool asw;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private decimal asx;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private decimal asy;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private decimal asz;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private string ata;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private decimal atb;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private decimal atc;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private decimal atd;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private decimal atf;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool atg;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private string ath;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool atj;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool atk;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool atl;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private decimal atm;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private decimal atn;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private decimal ato;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private decimal atp;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool atq;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool atr;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private string att;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool atu;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool atv;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool atw;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool atx;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool aty;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool atz;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool aua;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool aub;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool auc;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool aud;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool aue;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool auf;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool aug;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool auh;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private decimal aui;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool auj;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool auk;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool aum;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool aun;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private string auo;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool aup;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool auq;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private decimal aur;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool aus;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool aut;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool auu;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private decimal auv;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private decimal auw;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool auy;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool auz;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool ava;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private decimal avb;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool avc;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool avd;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool ave;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool avf;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private string avg;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool avh;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool avi;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool avj;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool avk;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool avl;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool avm;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool avn;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool avp;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool avq;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool avr;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool avs;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private decimal avt;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool avu;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool avv;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private string avw;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private decimal avx;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private decimal avy;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool avz;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool awa;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool awb;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private decimal awc;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool awd;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private decimal awe;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private DateTime awf;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool awh;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool awi;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool awj;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool awk;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool awl;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool awm;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool awn;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool awo;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool awp;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool awq;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool awr;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool aws;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool awt;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool awu;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool awv;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool aww;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private int awx;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool awy;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private string awz;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private string axa;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool axb;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool axc;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool axd;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool axe;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool axf;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool axg;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool axh;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private string axi;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool axj;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool axk;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool axl;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool axm;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool axn;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool axo;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool axp;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool axq;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool axr;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool axs;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool axt;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool axu;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool axv;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private string axw;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private string axx;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private string axy;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool ayb;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool ayc;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool ayd;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private decimal aye;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private decimal ayf;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool ayg;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool ayi;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private decimal ayj;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool ayk;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool ayl;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool aym;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool ayn;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private int ayo;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool ayp;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private decimal ayq;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool ayr;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool ays;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private string ayt;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool ayu;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool ayv;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool ayw;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool ayx;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool ayz;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool aza;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool azd;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool aze;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private string azf;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private string azg;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool azh;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool azi;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool azj;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool azk;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool azl;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool azm;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool azn;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool azo;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool azp;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool azq;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private int azr;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private int azs;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool azt;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private int azu;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private int azv;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool azw;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private int azx;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private int azy;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool azz;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private int baa;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private int bab;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool bac;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private int bad;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private int bae;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool baf;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool bag;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool bah;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool bai;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool baj;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool bak;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private string bal;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private string bam;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool ban;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool bao;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool bap;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool baq;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool bas;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool bat;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool bau;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private int bav;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool baw;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool bax;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private decimal baz;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool bba;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool bbb;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool bbc;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool bbd;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private decimal bbe;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool bbf;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool bbg;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool bbh;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool bbi;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool bbj;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool bbk;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool puntoRemoteUse;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private decimal puntoDayUseLimit;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool _ExpOrderBuBarcode;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private decimal puntoDayUseProductLimit;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool showPucharseTotalInOrders;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private bool _Order2010PIC_OrderByFamilyIdDesc;
}
