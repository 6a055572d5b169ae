Namespace My.Resources

    Partial Friend Class ResIdioma

        Friend Shared ReadOnly Property T2151() As String
            Get
                Return ResourceManager.GetString("T2151", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2152() As String
            Get
                Return ResourceManager.GetString("T2152", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2153() As String
            Get
                Return ResourceManager.GetString("T2153", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2154() As String
            Get
                Return ResourceManager.GetString("T2154", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2155() As String
            Get
                Return ResourceManager.GetString("T2155", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2156() As String
            Get
                Return ResourceManager.GetString("T2156", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2157() As String
            Get
                Return ResourceManager.GetString("T2157", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2158() As String
            Get
                Return ResourceManager.GetString("T2158", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2159() As String
            Get
                Return ResourceManager.GetString("T2159", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2160() As String
            Get
                Return ResourceManager.GetString("T2160", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2161() As String
            Get
                Return ResourceManager.GetString("T2161", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2162() As String
            Get
                Return ResourceManager.GetString("T2162", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2163() As String
            Get
                Return ResourceManager.GetString("T2163", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2164() As String
            Get
                Return ResourceManager.GetString("T2164", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2165() As String
            Get
                Return ResourceManager.GetString("T2165", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2166() As String
            Get
                Return ResourceManager.GetString("T2166", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2167() As String
            Get
                Return ResourceManager.GetString("T2167", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2168() As String
            Get
                Return ResourceManager.GetString("T2168", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2169() As String
            Get
                Return ResourceManager.GetString("T2169", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T217() As String
            Get
                Return ResourceManager.GetString("T217", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2170() As String
            Get
                Return ResourceManager.GetString("T2170", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2171() As String
            Get
                Return ResourceManager.GetString("T2171", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2172() As String
            Get
                Return ResourceManager.GetString("T2172", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2173() As String
            Get
                Return ResourceManager.GetString("T2173", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2174() As String
            Get
                Return ResourceManager.GetString("T2174", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2175() As String
            Get
                Return ResourceManager.GetString("T2175", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2176() As String
            Get
                Return ResourceManager.GetString("T2176", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2177() As String
            Get
                Return ResourceManager.GetString("T2177", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2178() As String
            Get
                Return ResourceManager.GetString("T2178", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2179() As String
            Get
                Return ResourceManager.GetString("T2179", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T218() As String
            Get
                Return ResourceManager.GetString("T218", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2180() As String
            Get
                Return ResourceManager.GetString("T2180", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2181() As String
            Get
                Return ResourceManager.GetString("T2181", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2182() As String
            Get
                Return ResourceManager.GetString("T2182", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2183() As String
            Get
                Return ResourceManager.GetString("T2183", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2184() As String
            Get
                Return ResourceManager.GetString("T2184", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2185() As String
            Get
                Return ResourceManager.GetString("T2185", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2186() As String
            Get
                Return ResourceManager.GetString("T2186", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2187() As String
            Get
                Return ResourceManager.GetString("T2187", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2188() As String
            Get
                Return ResourceManager.GetString("T2188", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2189() As String
            Get
                Return ResourceManager.GetString("T2189", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T219() As String
            Get
                Return ResourceManager.GetString("T219", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2190() As String
            Get
                Return ResourceManager.GetString("T2190", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2191() As String
            Get
                Return ResourceManager.GetString("T2191", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2192() As String
            Get
                Return ResourceManager.GetString("T2192", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2193() As String
            Get
                Return ResourceManager.GetString("T2193", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2194() As String
            Get
                Return ResourceManager.GetString("T2194", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2195() As String
            Get
                Return ResourceManager.GetString("T2195", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2196() As String
            Get
                Return ResourceManager.GetString("T2196", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2197() As String
            Get
                Return ResourceManager.GetString("T2197", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2198() As String
            Get
                Return ResourceManager.GetString("T2198", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2199() As String
            Get
                Return ResourceManager.GetString("T2199", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T22() As String
            Get
                Return ResourceManager.GetString("T22", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T220() As String
            Get
                Return ResourceManager.GetString("T220", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2200() As String
            Get
                Return ResourceManager.GetString("T2200", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2201() As String
            Get
                Return ResourceManager.GetString("T2201", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2202() As String
            Get
                Return ResourceManager.GetString("T2202", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2203() As String
            Get
                Return ResourceManager.GetString("T2203", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2204() As String
            Get
                Return ResourceManager.GetString("T2204", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2205() As String
            Get
                Return ResourceManager.GetString("T2205", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2206() As String
            Get
                Return ResourceManager.GetString("T2206", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2207() As String
            Get
                Return ResourceManager.GetString("T2207", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2208() As String
            Get
                Return ResourceManager.GetString("T2208", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2209() As String
            Get
                Return ResourceManager.GetString("T2209", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T221() As String
            Get
                Return ResourceManager.GetString("T221", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2210() As String
            Get
                Return ResourceManager.GetString("T2210", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2211() As String
            Get
                Return ResourceManager.GetString("T2211", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2212() As String
            Get
                Return ResourceManager.GetString("T2212", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2213() As String
            Get
                Return ResourceManager.GetString("T2213", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2214() As String
            Get
                Return ResourceManager.GetString("T2214", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2215() As String
            Get
                Return ResourceManager.GetString("T2215", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2216() As String
            Get
                Return ResourceManager.GetString("T2216", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2217() As String
            Get
                Return ResourceManager.GetString("T2217", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2218() As String
            Get
                Return ResourceManager.GetString("T2218", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2219() As String
            Get
                Return ResourceManager.GetString("T2219", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T222() As String
            Get
                Return ResourceManager.GetString("T222", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2220() As String
            Get
                Return ResourceManager.GetString("T2220", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2221() As String
            Get
                Return ResourceManager.GetString("T2221", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2222() As String
            Get
                Return ResourceManager.GetString("T2222", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2224() As String
            Get
                Return ResourceManager.GetString("T2224", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2225() As String
            Get
                Return ResourceManager.GetString("T2225", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2226() As String
            Get
                Return ResourceManager.GetString("T2226", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2227() As String
            Get
                Return ResourceManager.GetString("T2227", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2228() As String
            Get
                Return ResourceManager.GetString("T2228", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2229() As String
            Get
                Return ResourceManager.GetString("T2229", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T223() As String
            Get
                Return ResourceManager.GetString("T223", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2230() As String
            Get
                Return ResourceManager.GetString("T2230", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2231() As String
            Get
                Return ResourceManager.GetString("T2231", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2232() As String
            Get
                Return ResourceManager.GetString("T2232", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2233() As String
            Get
                Return ResourceManager.GetString("T2233", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2234() As String
            Get
                Return ResourceManager.GetString("T2234", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2235() As String
            Get
                Return ResourceManager.GetString("T2235", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2236() As String
            Get
                Return ResourceManager.GetString("T2236", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2237() As String
            Get
                Return ResourceManager.GetString("T2237", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2238() As String
            Get
                Return ResourceManager.GetString("T2238", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2239() As String
            Get
                Return ResourceManager.GetString("T2239", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T224() As String
            Get
                Return ResourceManager.GetString("T224", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2240() As String
            Get
                Return ResourceManager.GetString("T2240", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2242() As String
            Get
                Return ResourceManager.GetString("T2242", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2243() As String
            Get
                Return ResourceManager.GetString("T2243", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2244() As String
            Get
                Return ResourceManager.GetString("T2244", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2245() As String
            Get
                Return ResourceManager.GetString("T2245", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2246() As String
            Get
                Return ResourceManager.GetString("T2246", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2247() As String
            Get
                Return ResourceManager.GetString("T2247", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2248() As String
            Get
                Return ResourceManager.GetString("T2248", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2249() As String
            Get
                Return ResourceManager.GetString("T2249", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T225() As String
            Get
                Return ResourceManager.GetString("T225", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2250() As String
            Get
                Return ResourceManager.GetString("T2250", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2251() As String
            Get
                Return ResourceManager.GetString("T2251", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2252() As String
            Get
                Return ResourceManager.GetString("T2252", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2253() As String
            Get
                Return ResourceManager.GetString("T2253", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2254() As String
            Get
                Return ResourceManager.GetString("T2254", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2255() As String
            Get
                Return ResourceManager.GetString("T2255", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2256() As String
            Get
                Return ResourceManager.GetString("T2256", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2257() As String
            Get
                Return ResourceManager.GetString("T2257", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2258() As String
            Get
                Return ResourceManager.GetString("T2258", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2259() As String
            Get
                Return ResourceManager.GetString("T2259", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T226() As String
            Get
                Return ResourceManager.GetString("T226", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2260() As String
            Get
                Return ResourceManager.GetString("T2260", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2261() As String
            Get
                Return ResourceManager.GetString("T2261", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2262() As String
            Get
                Return ResourceManager.GetString("T2262", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2263() As String
            Get
                Return ResourceManager.GetString("T2263", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2264() As String
            Get
                Return ResourceManager.GetString("T2264", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2265() As String
            Get
                Return ResourceManager.GetString("T2265", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2266() As String
            Get
                Return ResourceManager.GetString("T2266", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2267() As String
            Get
                Return ResourceManager.GetString("T2267", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2268() As String
            Get
                Return ResourceManager.GetString("T2268", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2269() As String
            Get
                Return ResourceManager.GetString("T2269", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2270() As String
            Get
                Return ResourceManager.GetString("T2270", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2272() As String
            Get
                Return ResourceManager.GetString("T2272", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2273() As String
            Get
                Return ResourceManager.GetString("T2273", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2274() As String
            Get
                Return ResourceManager.GetString("T2274", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2275() As String
            Get
                Return ResourceManager.GetString("T2275", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2277() As String
            Get
                Return ResourceManager.GetString("T2277", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2278() As String
            Get
                Return ResourceManager.GetString("T2278", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2279() As String
            Get
                Return ResourceManager.GetString("T2279", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T228() As String
            Get
                Return ResourceManager.GetString("T228", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2281() As String
            Get
                Return ResourceManager.GetString("T2281", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2282() As String
            Get
                Return ResourceManager.GetString("T2282", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2283() As String
            Get
                Return ResourceManager.GetString("T2283", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2284() As String
            Get
                Return ResourceManager.GetString("T2284", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2285() As String
            Get
                Return ResourceManager.GetString("T2285", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2286() As String
            Get
                Return ResourceManager.GetString("T2286", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2287() As String
            Get
                Return ResourceManager.GetString("T2287", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2288() As String
            Get
                Return ResourceManager.GetString("T2288", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2289() As String
            Get
                Return ResourceManager.GetString("T2289", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T229() As String
            Get
                Return ResourceManager.GetString("T229", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2290() As String
            Get
                Return ResourceManager.GetString("T2290", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2291() As String
            Get
                Return ResourceManager.GetString("T2291", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2292() As String
            Get
                Return ResourceManager.GetString("T2292", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2293() As String
            Get
                Return ResourceManager.GetString("T2293", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2294() As String
            Get
                Return ResourceManager.GetString("T2294", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2295() As String
            Get
                Return ResourceManager.GetString("T2295", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2296() As String
            Get
                Return ResourceManager.GetString("T2296", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2297() As String
            Get
                Return ResourceManager.GetString("T2297", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2298() As String
            Get
                Return ResourceManager.GetString("T2298", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2299() As String
            Get
                Return ResourceManager.GetString("T2299", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T23() As String
            Get
                Return ResourceManager.GetString("T23", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T230() As String
            Get
                Return ResourceManager.GetString("T230", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2300() As String
            Get
                Return ResourceManager.GetString("T2300", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2302() As String
            Get
                Return ResourceManager.GetString("T2302", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2303() As String
            Get
                Return ResourceManager.GetString("T2303", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2304() As String
            Get
                Return ResourceManager.GetString("T2304", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2305() As String
            Get
                Return ResourceManager.GetString("T2305", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2306() As String
            Get
                Return ResourceManager.GetString("T2306", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2307() As String
            Get
                Return ResourceManager.GetString("T2307", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2308() As String
            Get
                Return ResourceManager.GetString("T2308", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2309() As String
            Get
                Return ResourceManager.GetString("T2309", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T231() As String
            Get
                Return ResourceManager.GetString("T231", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2310() As String
            Get
                Return ResourceManager.GetString("T2310", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2311() As String
            Get
                Return ResourceManager.GetString("T2311", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2312() As String
            Get
                Return ResourceManager.GetString("T2312", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2313() As String
            Get
                Return ResourceManager.GetString("T2313", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2314() As String
            Get
                Return ResourceManager.GetString("T2314", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2315() As String
            Get
                Return ResourceManager.GetString("T2315", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2316() As String
            Get
                Return ResourceManager.GetString("T2316", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2317() As String
            Get
                Return ResourceManager.GetString("T2317", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2318() As String
            Get
                Return ResourceManager.GetString("T2318", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2319() As String
            Get
                Return ResourceManager.GetString("T2319", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T232() As String
            Get
                Return ResourceManager.GetString("T232", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2320() As String
            Get
                Return ResourceManager.GetString("T2320", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2321() As String
            Get
                Return ResourceManager.GetString("T2321", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2322() As String
            Get
                Return ResourceManager.GetString("T2322", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2323() As String
            Get
                Return ResourceManager.GetString("T2323", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2324() As String
            Get
                Return ResourceManager.GetString("T2324", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2325() As String
            Get
                Return ResourceManager.GetString("T2325", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2326() As String
            Get
                Return ResourceManager.GetString("T2326", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2327() As String
            Get
                Return ResourceManager.GetString("T2327", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2328() As String
            Get
                Return ResourceManager.GetString("T2328", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2329() As String
            Get
                Return ResourceManager.GetString("T2329", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T233() As String
            Get
                Return ResourceManager.GetString("T233", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2330() As String
            Get
                Return ResourceManager.GetString("T2330", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2331() As String
            Get
                Return ResourceManager.GetString("T2331", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2332() As String
            Get
                Return ResourceManager.GetString("T2332", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2333() As String
            Get
                Return ResourceManager.GetString("T2333", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2334() As String
            Get
                Return ResourceManager.GetString("T2334", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2335() As String
            Get
                Return ResourceManager.GetString("T2335", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2336() As String
            Get
                Return ResourceManager.GetString("T2336", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2337() As String
            Get
                Return ResourceManager.GetString("T2337", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2338() As String
            Get
                Return ResourceManager.GetString("T2338", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2339() As String
            Get
                Return ResourceManager.GetString("T2339", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T234() As String
            Get
                Return ResourceManager.GetString("T234", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2340() As String
            Get
                Return ResourceManager.GetString("T2340", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2341() As String
            Get
                Return ResourceManager.GetString("T2341", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2342() As String
            Get
                Return ResourceManager.GetString("T2342", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2343() As String
            Get
                Return ResourceManager.GetString("T2343", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2344() As String
            Get
                Return ResourceManager.GetString("T2344", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2345() As String
            Get
                Return ResourceManager.GetString("T2345", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2346() As String
            Get
                Return ResourceManager.GetString("T2346", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2347() As String
            Get
                Return ResourceManager.GetString("T2347", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2348() As String
            Get
                Return ResourceManager.GetString("T2348", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2349() As String
            Get
                Return ResourceManager.GetString("T2349", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T235() As String
            Get
                Return ResourceManager.GetString("T235", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2350() As String
            Get
                Return ResourceManager.GetString("T2350", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2351() As String
            Get
                Return ResourceManager.GetString("T2351", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2352() As String
            Get
                Return ResourceManager.GetString("T2352", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2353() As String
            Get
                Return ResourceManager.GetString("T2353", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2354() As String
            Get
                Return ResourceManager.GetString("T2354", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2355() As String
            Get
                Return ResourceManager.GetString("T2355", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2356() As String
            Get
                Return ResourceManager.GetString("T2356", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2357() As String
            Get
                Return ResourceManager.GetString("T2357", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2358() As String
            Get
                Return ResourceManager.GetString("T2358", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2359() As String
            Get
                Return ResourceManager.GetString("T2359", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T236() As String
            Get
                Return ResourceManager.GetString("T236", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2360() As String
            Get
                Return ResourceManager.GetString("T2360", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2361() As String
            Get
                Return ResourceManager.GetString("T2361", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2362() As String
            Get
                Return ResourceManager.GetString("T2362", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2363() As String
            Get
                Return ResourceManager.GetString("T2363", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2364() As String
            Get
                Return ResourceManager.GetString("T2364", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2365() As String
            Get
                Return ResourceManager.GetString("T2365", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2366() As String
            Get
                Return ResourceManager.GetString("T2366", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2367() As String
            Get
                Return ResourceManager.GetString("T2367", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2368() As String
            Get
                Return ResourceManager.GetString("T2368", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2369() As String
            Get
                Return ResourceManager.GetString("T2369", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T237() As String
            Get
                Return ResourceManager.GetString("T237", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2370() As String
            Get
                Return ResourceManager.GetString("T2370", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2371() As String
            Get
                Return ResourceManager.GetString("T2371", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2372() As String
            Get
                Return ResourceManager.GetString("T2372", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2373() As String
            Get
                Return ResourceManager.GetString("T2373", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2374() As String
            Get
                Return ResourceManager.GetString("T2374", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2375() As String
            Get
                Return ResourceManager.GetString("T2375", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2376() As String
            Get
                Return ResourceManager.GetString("T2376", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2377() As String
            Get
                Return ResourceManager.GetString("T2377", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2378() As String
            Get
                Return ResourceManager.GetString("T2378", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2379() As String
            Get
                Return ResourceManager.GetString("T2379", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T238() As String
            Get
                Return ResourceManager.GetString("T238", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2380() As String
            Get
                Return ResourceManager.GetString("T2380", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2381() As String
            Get
                Return ResourceManager.GetString("T2381", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2382() As String
            Get
                Return ResourceManager.GetString("T2382", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2383() As String
            Get
                Return ResourceManager.GetString("T2383", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2384() As String
            Get
                Return ResourceManager.GetString("T2384", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2385() As String
            Get
                Return ResourceManager.GetString("T2385", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2386() As String
            Get
                Return ResourceManager.GetString("T2386", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2387() As String
            Get
                Return ResourceManager.GetString("T2387", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2388() As String
            Get
                Return ResourceManager.GetString("T2388", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2389() As String
            Get
                Return ResourceManager.GetString("T2389", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2390() As String
            Get
                Return ResourceManager.GetString("T2390", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2391() As String
            Get
                Return ResourceManager.GetString("T2391", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2392() As String
            Get
                Return ResourceManager.GetString("T2392", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2393() As String
            Get
                Return ResourceManager.GetString("T2393", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2394() As String
            Get
                Return ResourceManager.GetString("T2394", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2395() As String
            Get
                Return ResourceManager.GetString("T2395", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2396() As String
            Get
                Return ResourceManager.GetString("T2396", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2397() As String
            Get
                Return ResourceManager.GetString("T2397", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2398() As String
            Get
                Return ResourceManager.GetString("T2398", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2399() As String
            Get
                Return ResourceManager.GetString("T2399", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T24() As String
            Get
                Return ResourceManager.GetString("T24", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T240() As String
            Get
                Return ResourceManager.GetString("T240", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2400() As String
            Get
                Return ResourceManager.GetString("T2400", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2401() As String
            Get
                Return ResourceManager.GetString("T2401", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2402() As String
            Get
                Return ResourceManager.GetString("T2402", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2403() As String
            Get
                Return ResourceManager.GetString("T2403", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2404() As String
            Get
                Return ResourceManager.GetString("T2404", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2405() As String
            Get
                Return ResourceManager.GetString("T2405", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2406() As String
            Get
                Return ResourceManager.GetString("T2406", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2407() As String
            Get
                Return ResourceManager.GetString("T2407", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2408() As String
            Get
                Return ResourceManager.GetString("T2408", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2409() As String
            Get
                Return ResourceManager.GetString("T2409", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T241() As String
            Get
                Return ResourceManager.GetString("T241", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2410() As String
            Get
                Return ResourceManager.GetString("T2410", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2411() As String
            Get
                Return ResourceManager.GetString("T2411", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2412() As String
            Get
                Return ResourceManager.GetString("T2412", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2413() As String
            Get
                Return ResourceManager.GetString("T2413", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2414() As String
            Get
                Return ResourceManager.GetString("T2414", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2415() As String
            Get
                Return ResourceManager.GetString("T2415", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2416() As String
            Get
                Return ResourceManager.GetString("T2416", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2417() As String
            Get
                Return ResourceManager.GetString("T2417", resourceCulture)
            End Get
        End Property
    End Class
End Namespace
