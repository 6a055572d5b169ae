/*
 * Keeps a process-wide registry of statistics managers keyed by group string, one registry per
 * combination of key and value types, since static fields belong to each closed generic type.
 * GetManager returns the same instance for the same group, creating it on first request under a
 * lock on the registry. Each manager creates a StatSubject the first time a key is indexed, so
 * reading an unknown key never fails but adds an entry. SetAll assigns one value to every existing
 * subject while holding the subjects lock, so ValueChanged handlers run under that lock.
 */
using System.Collections.Generic;

namespace GALVONIA.Utils.Statistics
{
    /*
     * Class: StatManager
     * 
     * Helper to manage statistics. Used by statistics overview dialog and service implementations to
     * maintain statistics.
     */
    class StatManager<KEY_TYPE, VALUE_TYPE>
    {
        private static IDictionary<string, StatManager<KEY_TYPE, VALUE_TYPE>> _statManagers =
            new Dictionary<string, StatManager<KEY_TYPE, VALUE_TYPE>>();
        private Dictionary<KEY_TYPE, StatSubject<KEY_TYPE, VALUE_TYPE>> _subjects =
            new Dictionary<KEY_TYPE, StatSubject<KEY_TYPE,VALUE_TYPE>>();

        private StatManager()
        {
        }

        public static StatManager<KEY_TYPE, VALUE_TYPE> GetManager(string groupKey)
        {
            lock (_statManagers)
            {
                StatManager<KEY_TYPE, VALUE_TYPE> manager = null;
                if (!_statManagers.ContainsKey(groupKey))
                {
                    manager = new StatManager<KEY_TYPE, VALUE_TYPE>();
                    _statManagers.Add(groupKey, manager);
                }
                else
                {
                    manager = _statManagers[groupKey];
                }
                return manager;
            }
        }

        public StatSubject<KEY_TYPE, VALUE_TYPE> this[KEY_TYPE key]
        {
            get
            {
                lock (_subjects)
                {
                    StatSubject<KEY_TYPE, VALUE_TYPE> subject = null;
                    if (!_subjects.ContainsKey(key))
                    {
                        subject = new StatSubject<KEY_TYPE, VALUE_TYPE>(key);
                        _subjects.Add(key, subject);
                    }
                    else
                    {
                        subject = _subjects[key];
                    }
                    return subject;
                }
            }
        }

        public void SetAll(VALUE_TYPE val)
        {
            lock (_subjects)
            {
                foreach (StatSubject<KEY_TYPE, VALUE_TYPE> subject in _subjects.Values)
                {
                    subject.Value = val;
                }
            }
        }
    }
}
