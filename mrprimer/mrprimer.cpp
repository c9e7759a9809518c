// mrprimer: the program's native arithmetic, declared in src/MR_Test.vb.
// Exported under plain C names; src/App.config maps the Windows export names onto them.
// Windows' long is 32 bits, as is the Declares' Integer: int here.

typedef unsigned long long u64;

static u64 MulMod(u64 A, u64 B, u64 M)
{
    return (u64)((unsigned __int128)A * B % M);
}

// Strong probable-prime test of Number to base Base: 1 for a probable prime, else 0.
extern "C" int MillerRabinFast(u64 Number, u64 Base)
{
    if (Number < 4) return Number >= 2;
    if (Number % 2 == 0) return 0;

    u64 D = Number - 1, X = 1, B = Base % Number;
    int S = 0;
    while (D % 2 == 0) { D /= 2; S++; }
    for (; D; D /= 2, B = MulMod(B, B, Number))
        if (D & 1) X = MulMod(X, B, Number);

    if (X == 1 || X == Number - 1) return 1;
    while (--S > 0) {
        X = MulMod(X, X, Number);
        if (X == Number - 1) return 1;
    }
    return 0;
}

// Non-zero when no small prime divides Number (or Number is that prime), 0 when one does.
extern "C" int TrialDivide(u64 Number)
{
    static const u64 Primes[] = {2, 3, 5, 7, 11, 13, 17, 19, 23, 29, 31, 37, 41, 43, 47,
                                 53, 59, 61, 67, 71, 73, 79, 83, 89, 97};
    for (u64 P : Primes)
        if (Number % P == 0) return Number == P;
    return 1;
}
