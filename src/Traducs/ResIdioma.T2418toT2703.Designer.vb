Namespace My.Resources

    Partial Friend Class ResIdioma

        Friend Shared ReadOnly Property T2418() As String
            Get
                Return ResourceManager.GetString("T2418", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2419() As String
            Get
                Return ResourceManager.GetString("T2419", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T242() As String
            Get
                Return ResourceManager.GetString("T242", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2420() As String
            Get
                Return ResourceManager.GetString("T2420", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2421() As String
            Get
                Return ResourceManager.GetString("T2421", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2422() As String
            Get
                Return ResourceManager.GetString("T2422", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2423() As String
            Get
                Return ResourceManager.GetString("T2423", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2424() As String
            Get
                Return ResourceManager.GetString("T2424", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2425() As String
            Get
                Return ResourceManager.GetString("T2425", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2426() As String
            Get
                Return ResourceManager.GetString("T2426", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2427() As String
            Get
                Return ResourceManager.GetString("T2427", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2428() As String
            Get
                Return ResourceManager.GetString("T2428", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2429() As String
            Get
                Return ResourceManager.GetString("T2429", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T243() As String
            Get
                Return ResourceManager.GetString("T243", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2430() As String
            Get
                Return ResourceManager.GetString("T2430", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2431() As String
            Get
                Return ResourceManager.GetString("T2431", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2432() As String
            Get
                Return ResourceManager.GetString("T2432", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2433() As String
            Get
                Return ResourceManager.GetString("T2433", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2434() As String
            Get
                Return ResourceManager.GetString("T2434", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2435() As String
            Get
                Return ResourceManager.GetString("T2435", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2436() As String
            Get
                Return ResourceManager.GetString("T2436", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2437() As String
            Get
                Return ResourceManager.GetString("T2437", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2438() As String
            Get
                Return ResourceManager.GetString("T2438", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2439() As String
            Get
                Return ResourceManager.GetString("T2439", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T244() As String
            Get
                Return ResourceManager.GetString("T244", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2440() As String
            Get
                Return ResourceManager.GetString("T2440", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2441() As String
            Get
                Return ResourceManager.GetString("T2441", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2442() As String
            Get
                Return ResourceManager.GetString("T2442", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2443() As String
            Get
                Return ResourceManager.GetString("T2443", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2444() As String
            Get
                Return ResourceManager.GetString("T2444", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2445() As String
            Get
                Return ResourceManager.GetString("T2445", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2446() As String
            Get
                Return ResourceManager.GetString("T2446", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2447() As String
            Get
                Return ResourceManager.GetString("T2447", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2448() As String
            Get
                Return ResourceManager.GetString("T2448", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2449() As String
            Get
                Return ResourceManager.GetString("T2449", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T245() As String
            Get
                Return ResourceManager.GetString("T245", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2450() As String
            Get
                Return ResourceManager.GetString("T2450", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2451() As String
            Get
                Return ResourceManager.GetString("T2451", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2452() As String
            Get
                Return ResourceManager.GetString("T2452", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2453() As String
            Get
                Return ResourceManager.GetString("T2453", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2454() As String
            Get
                Return ResourceManager.GetString("T2454", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2455() As String
            Get
                Return ResourceManager.GetString("T2455", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2456() As String
            Get
                Return ResourceManager.GetString("T2456", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2457() As String
            Get
                Return ResourceManager.GetString("T2457", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2458() As String
            Get
                Return ResourceManager.GetString("T2458", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2459() As String
            Get
                Return ResourceManager.GetString("T2459", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T246() As String
            Get
                Return ResourceManager.GetString("T246", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2460() As String
            Get
                Return ResourceManager.GetString("T2460", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2461() As String
            Get
                Return ResourceManager.GetString("T2461", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2462() As String
            Get
                Return ResourceManager.GetString("T2462", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2463() As String
            Get
                Return ResourceManager.GetString("T2463", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2464() As String
            Get
                Return ResourceManager.GetString("T2464", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2465() As String
            Get
                Return ResourceManager.GetString("T2465", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2466() As String
            Get
                Return ResourceManager.GetString("T2466", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2467() As String
            Get
                Return ResourceManager.GetString("T2467", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2468() As String
            Get
                Return ResourceManager.GetString("T2468", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2469() As String
            Get
                Return ResourceManager.GetString("T2469", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T247() As String
            Get
                Return ResourceManager.GetString("T247", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2470() As String
            Get
                Return ResourceManager.GetString("T2470", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2471() As String
            Get
                Return ResourceManager.GetString("T2471", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2472() As String
            Get
                Return ResourceManager.GetString("T2472", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2473() As String
            Get
                Return ResourceManager.GetString("T2473", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2474() As String
            Get
                Return ResourceManager.GetString("T2474", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2475() As String
            Get
                Return ResourceManager.GetString("T2475", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2476() As String
            Get
                Return ResourceManager.GetString("T2476", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2477() As String
            Get
                Return ResourceManager.GetString("T2477", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2478() As String
            Get
                Return ResourceManager.GetString("T2478", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2479() As String
            Get
                Return ResourceManager.GetString("T2479", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T248() As String
            Get
                Return ResourceManager.GetString("T248", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2480() As String
            Get
                Return ResourceManager.GetString("T2480", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2481() As String
            Get
                Return ResourceManager.GetString("T2481", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2482() As String
            Get
                Return ResourceManager.GetString("T2482", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2483() As String
            Get
                Return ResourceManager.GetString("T2483", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2484() As String
            Get
                Return ResourceManager.GetString("T2484", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2485() As String
            Get
                Return ResourceManager.GetString("T2485", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2486() As String
            Get
                Return ResourceManager.GetString("T2486", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2487() As String
            Get
                Return ResourceManager.GetString("T2487", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2488() As String
            Get
                Return ResourceManager.GetString("T2488", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2489() As String
            Get
                Return ResourceManager.GetString("T2489", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T249() As String
            Get
                Return ResourceManager.GetString("T249", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2490() As String
            Get
                Return ResourceManager.GetString("T2490", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2491() As String
            Get
                Return ResourceManager.GetString("T2491", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2492() As String
            Get
                Return ResourceManager.GetString("T2492", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2493() As String
            Get
                Return ResourceManager.GetString("T2493", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2494() As String
            Get
                Return ResourceManager.GetString("T2494", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2495() As String
            Get
                Return ResourceManager.GetString("T2495", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2496() As String
            Get
                Return ResourceManager.GetString("T2496", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2497() As String
            Get
                Return ResourceManager.GetString("T2497", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2498() As String
            Get
                Return ResourceManager.GetString("T2498", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2499() As String
            Get
                Return ResourceManager.GetString("T2499", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T25() As String
            Get
                Return ResourceManager.GetString("T25", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T250() As String
            Get
                Return ResourceManager.GetString("T250", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2500() As String
            Get
                Return ResourceManager.GetString("T2500", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2501() As String
            Get
                Return ResourceManager.GetString("T2501", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2502() As String
            Get
                Return ResourceManager.GetString("T2502", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2503() As String
            Get
                Return ResourceManager.GetString("T2503", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2504() As String
            Get
                Return ResourceManager.GetString("T2504", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2505() As String
            Get
                Return ResourceManager.GetString("T2505", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2506() As String
            Get
                Return ResourceManager.GetString("T2506", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2507() As String
            Get
                Return ResourceManager.GetString("T2507", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2508() As String
            Get
                Return ResourceManager.GetString("T2508", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2509() As String
            Get
                Return ResourceManager.GetString("T2509", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T251() As String
            Get
                Return ResourceManager.GetString("T251", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2510() As String
            Get
                Return ResourceManager.GetString("T2510", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2511() As String
            Get
                Return ResourceManager.GetString("T2511", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2512() As String
            Get
                Return ResourceManager.GetString("T2512", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2513() As String
            Get
                Return ResourceManager.GetString("T2513", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2514() As String
            Get
                Return ResourceManager.GetString("T2514", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2515() As String
            Get
                Return ResourceManager.GetString("T2515", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2516() As String
            Get
                Return ResourceManager.GetString("T2516", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2517() As String
            Get
                Return ResourceManager.GetString("T2517", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2518() As String
            Get
                Return ResourceManager.GetString("T2518", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2519() As String
            Get
                Return ResourceManager.GetString("T2519", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T252() As String
            Get
                Return ResourceManager.GetString("T252", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2520() As String
            Get
                Return ResourceManager.GetString("T2520", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2522() As String
            Get
                Return ResourceManager.GetString("T2522", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2524() As String
            Get
                Return ResourceManager.GetString("T2524", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2525() As String
            Get
                Return ResourceManager.GetString("T2525", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2526() As String
            Get
                Return ResourceManager.GetString("T2526", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2527() As String
            Get
                Return ResourceManager.GetString("T2527", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2528() As String
            Get
                Return ResourceManager.GetString("T2528", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2529() As String
            Get
                Return ResourceManager.GetString("T2529", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T253() As String
            Get
                Return ResourceManager.GetString("T253", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2530() As String
            Get
                Return ResourceManager.GetString("T2530", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2531() As String
            Get
                Return ResourceManager.GetString("T2531", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2532() As String
            Get
                Return ResourceManager.GetString("T2532", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2533() As String
            Get
                Return ResourceManager.GetString("T2533", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2534() As String
            Get
                Return ResourceManager.GetString("T2534", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2535() As String
            Get
                Return ResourceManager.GetString("T2535", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2536() As String
            Get
                Return ResourceManager.GetString("T2536", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2537() As String
            Get
                Return ResourceManager.GetString("T2537", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2538() As String
            Get
                Return ResourceManager.GetString("T2538", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2539() As String
            Get
                Return ResourceManager.GetString("T2539", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T254() As String
            Get
                Return ResourceManager.GetString("T254", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2540() As String
            Get
                Return ResourceManager.GetString("T2540", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2541() As String
            Get
                Return ResourceManager.GetString("T2541", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2542() As String
            Get
                Return ResourceManager.GetString("T2542", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2543() As String
            Get
                Return ResourceManager.GetString("T2543", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2544() As String
            Get
                Return ResourceManager.GetString("T2544", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2545() As String
            Get
                Return ResourceManager.GetString("T2545", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2546() As String
            Get
                Return ResourceManager.GetString("T2546", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2547() As String
            Get
                Return ResourceManager.GetString("T2547", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2548() As String
            Get
                Return ResourceManager.GetString("T2548", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2549() As String
            Get
                Return ResourceManager.GetString("T2549", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T255() As String
            Get
                Return ResourceManager.GetString("T255", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2550() As String
            Get
                Return ResourceManager.GetString("T2550", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2551() As String
            Get
                Return ResourceManager.GetString("T2551", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2552() As String
            Get
                Return ResourceManager.GetString("T2552", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2553() As String
            Get
                Return ResourceManager.GetString("T2553", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2554() As String
            Get
                Return ResourceManager.GetString("T2554", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2555() As String
            Get
                Return ResourceManager.GetString("T2555", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2556() As String
            Get
                Return ResourceManager.GetString("T2556", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2557() As String
            Get
                Return ResourceManager.GetString("T2557", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2558() As String
            Get
                Return ResourceManager.GetString("T2558", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2559() As String
            Get
                Return ResourceManager.GetString("T2559", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T256() As String
            Get
                Return ResourceManager.GetString("T256", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2560() As String
            Get
                Return ResourceManager.GetString("T2560", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2561() As String
            Get
                Return ResourceManager.GetString("T2561", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2562() As String
            Get
                Return ResourceManager.GetString("T2562", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2563() As String
            Get
                Return ResourceManager.GetString("T2563", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2564() As String
            Get
                Return ResourceManager.GetString("T2564", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2565() As String
            Get
                Return ResourceManager.GetString("T2565", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2566() As String
            Get
                Return ResourceManager.GetString("T2566", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2567() As String
            Get
                Return ResourceManager.GetString("T2567", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2568() As String
            Get
                Return ResourceManager.GetString("T2568", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2569() As String
            Get
                Return ResourceManager.GetString("T2569", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T257() As String
            Get
                Return ResourceManager.GetString("T257", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2570() As String
            Get
                Return ResourceManager.GetString("T2570", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2571() As String
            Get
                Return ResourceManager.GetString("T2571", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2572() As String
            Get
                Return ResourceManager.GetString("T2572", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2573() As String
            Get
                Return ResourceManager.GetString("T2573", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2574() As String
            Get
                Return ResourceManager.GetString("T2574", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2575() As String
            Get
                Return ResourceManager.GetString("T2575", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2576() As String
            Get
                Return ResourceManager.GetString("T2576", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2577() As String
            Get
                Return ResourceManager.GetString("T2577", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2578() As String
            Get
                Return ResourceManager.GetString("T2578", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2579() As String
            Get
                Return ResourceManager.GetString("T2579", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T258() As String
            Get
                Return ResourceManager.GetString("T258", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2581() As String
            Get
                Return ResourceManager.GetString("T2581", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2582() As String
            Get
                Return ResourceManager.GetString("T2582", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2583() As String
            Get
                Return ResourceManager.GetString("T2583", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2584() As String
            Get
                Return ResourceManager.GetString("T2584", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2585() As String
            Get
                Return ResourceManager.GetString("T2585", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2586() As String
            Get
                Return ResourceManager.GetString("T2586", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2587() As String
            Get
                Return ResourceManager.GetString("T2587", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2588() As String
            Get
                Return ResourceManager.GetString("T2588", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2589() As String
            Get
                Return ResourceManager.GetString("T2589", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T259() As String
            Get
                Return ResourceManager.GetString("T259", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2590() As String
            Get
                Return ResourceManager.GetString("T2590", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T26() As String
            Get
                Return ResourceManager.GetString("T26", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T260() As String
            Get
                Return ResourceManager.GetString("T260", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2605() As String
            Get
                Return ResourceManager.GetString("T2605", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2606() As String
            Get
                Return ResourceManager.GetString("T2606", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2607() As String
            Get
                Return ResourceManager.GetString("T2607", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2608() As String
            Get
                Return ResourceManager.GetString("T2608", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2609() As String
            Get
                Return ResourceManager.GetString("T2609", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T261() As String
            Get
                Return ResourceManager.GetString("T261", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2610() As String
            Get
                Return ResourceManager.GetString("T2610", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2611() As String
            Get
                Return ResourceManager.GetString("T2611", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2612() As String
            Get
                Return ResourceManager.GetString("T2612", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2613() As String
            Get
                Return ResourceManager.GetString("T2613", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2614() As String
            Get
                Return ResourceManager.GetString("T2614", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2615() As String
            Get
                Return ResourceManager.GetString("T2615", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2616() As String
            Get
                Return ResourceManager.GetString("T2616", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2617() As String
            Get
                Return ResourceManager.GetString("T2617", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2618() As String
            Get
                Return ResourceManager.GetString("T2618", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2619() As String
            Get
                Return ResourceManager.GetString("T2619", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T262() As String
            Get
                Return ResourceManager.GetString("T262", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2620() As String
            Get
                Return ResourceManager.GetString("T2620", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2621() As String
            Get
                Return ResourceManager.GetString("T2621", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2625() As String
            Get
                Return ResourceManager.GetString("T2625", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2629() As String
            Get
                Return ResourceManager.GetString("T2629", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T263() As String
            Get
                Return ResourceManager.GetString("T263", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2630() As String
            Get
                Return ResourceManager.GetString("T2630", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2634() As String
            Get
                Return ResourceManager.GetString("T2634", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2635() As String
            Get
                Return ResourceManager.GetString("T2635", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2636() As String
            Get
                Return ResourceManager.GetString("T2636", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2637() As String
            Get
                Return ResourceManager.GetString("T2637", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2638() As String
            Get
                Return ResourceManager.GetString("T2638", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T264() As String
            Get
                Return ResourceManager.GetString("T264", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2644() As String
            Get
                Return ResourceManager.GetString("T2644", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2645() As String
            Get
                Return ResourceManager.GetString("T2645", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2646() As String
            Get
                Return ResourceManager.GetString("T2646", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2647() As String
            Get
                Return ResourceManager.GetString("T2647", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2648() As String
            Get
                Return ResourceManager.GetString("T2648", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2649() As String
            Get
                Return ResourceManager.GetString("T2649", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T265() As String
            Get
                Return ResourceManager.GetString("T265", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2650() As String
            Get
                Return ResourceManager.GetString("T2650", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2651() As String
            Get
                Return ResourceManager.GetString("T2651", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2652() As String
            Get
                Return ResourceManager.GetString("T2652", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2653() As String
            Get
                Return ResourceManager.GetString("T2653", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2654() As String
            Get
                Return ResourceManager.GetString("T2654", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2655() As String
            Get
                Return ResourceManager.GetString("T2655", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2656() As String
            Get
                Return ResourceManager.GetString("T2656", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2657() As String
            Get
                Return ResourceManager.GetString("T2657", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2658() As String
            Get
                Return ResourceManager.GetString("T2658", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2659() As String
            Get
                Return ResourceManager.GetString("T2659", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T266() As String
            Get
                Return ResourceManager.GetString("T266", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2660() As String
            Get
                Return ResourceManager.GetString("T2660", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2661() As String
            Get
                Return ResourceManager.GetString("T2661", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2662() As String
            Get
                Return ResourceManager.GetString("T2662", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2663() As String
            Get
                Return ResourceManager.GetString("T2663", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2664() As String
            Get
                Return ResourceManager.GetString("T2664", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2665() As String
            Get
                Return ResourceManager.GetString("T2665", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2666() As String
            Get
                Return ResourceManager.GetString("T2666", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2667() As String
            Get
                Return ResourceManager.GetString("T2667", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2668() As String
            Get
                Return ResourceManager.GetString("T2668", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2669() As String
            Get
                Return ResourceManager.GetString("T2669", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T267() As String
            Get
                Return ResourceManager.GetString("T267", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2670() As String
            Get
                Return ResourceManager.GetString("T2670", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2671() As String
            Get
                Return ResourceManager.GetString("T2671", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2672() As String
            Get
                Return ResourceManager.GetString("T2672", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2673() As String
            Get
                Return ResourceManager.GetString("T2673", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2674() As String
            Get
                Return ResourceManager.GetString("T2674", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2675() As String
            Get
                Return ResourceManager.GetString("T2675", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2676() As String
            Get
                Return ResourceManager.GetString("T2676", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2677() As String
            Get
                Return ResourceManager.GetString("T2677", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2678() As String
            Get
                Return ResourceManager.GetString("T2678", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2679() As String
            Get
                Return ResourceManager.GetString("T2679", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T268() As String
            Get
                Return ResourceManager.GetString("T268", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2680() As String
            Get
                Return ResourceManager.GetString("T2680", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2681() As String
            Get
                Return ResourceManager.GetString("T2681", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2682() As String
            Get
                Return ResourceManager.GetString("T2682", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2683() As String
            Get
                Return ResourceManager.GetString("T2683", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2684() As String
            Get
                Return ResourceManager.GetString("T2684", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2685() As String
            Get
                Return ResourceManager.GetString("T2685", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2686() As String
            Get
                Return ResourceManager.GetString("T2686", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2687() As String
            Get
                Return ResourceManager.GetString("T2687", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2688() As String
            Get
                Return ResourceManager.GetString("T2688", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2689() As String
            Get
                Return ResourceManager.GetString("T2689", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T269() As String
            Get
                Return ResourceManager.GetString("T269", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2690() As String
            Get
                Return ResourceManager.GetString("T2690", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2691() As String
            Get
                Return ResourceManager.GetString("T2691", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2692() As String
            Get
                Return ResourceManager.GetString("T2692", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2693() As String
            Get
                Return ResourceManager.GetString("T2693", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2694() As String
            Get
                Return ResourceManager.GetString("T2694", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2695() As String
            Get
                Return ResourceManager.GetString("T2695", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2696() As String
            Get
                Return ResourceManager.GetString("T2696", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2697() As String
            Get
                Return ResourceManager.GetString("T2697", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2698() As String
            Get
                Return ResourceManager.GetString("T2698", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2699() As String
            Get
                Return ResourceManager.GetString("T2699", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T27() As String
            Get
                Return ResourceManager.GetString("T27", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T270() As String
            Get
                Return ResourceManager.GetString("T270", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2700() As String
            Get
                Return ResourceManager.GetString("T2700", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2701() As String
            Get
                Return ResourceManager.GetString("T2701", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2702() As String
            Get
                Return ResourceManager.GetString("T2702", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2703() As String
            Get
                Return ResourceManager.GetString("T2703", resourceCulture)
            End Get
        End Property
    End Class
End Namespace
