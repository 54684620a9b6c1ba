namespace libDraneTia.ResidentKioskSvc {
    
    
    /// <remarks/>
    public partial class ResidentKioskClient : System.ServiceModel.ClientBase<libDraneTia.ResidentKioskSvc.ResidentKiosk>, libDraneTia.ResidentKioskSvc.ResidentKiosk {
        
        /// <remarks/>
        public ResidentKioskClient() {
        }
        
        /// <remarks/>
        public ResidentKioskClient(string endpointConfigurationName) : 
                base(endpointConfigurationName) {
        }
        
        /// <remarks/>
        public ResidentKioskClient(string endpointConfigurationName, string remoteAddress) : 
                base(endpointConfigurationName, remoteAddress) {
        }
        
        /// <remarks/>
        public ResidentKioskClient(string endpointConfigurationName, System.ServiceModel.EndpointAddress remoteAddress) : 
                base(endpointConfigurationName, remoteAddress) {
        }
        
        /// <remarks/>
        public ResidentKioskClient(System.ServiceModel.Channels.Binding binding, System.ServiceModel.EndpointAddress remoteAddress) : 
                base(binding, remoteAddress) {
        }
        
        /// <remarks/>
        public event System.EventHandler<GetSessionDetailCookieDataCompletedEventArgs> GetSessionDetailCookieDataCompleted {
            // Every add and remove accessor in this class uses the same lock-free pattern. It
            // reads the current delegate, builds a new delegate from it, and publishes the result
            // only if no other thread changed the field in between. Delegates are immutable, so a
            // thread that is still invoking the old list is never affected by a concurrent
            // subscribe.
            add {
                // This snapshot may already be stale by the time Combine runs. The loop below
                // tolerates that instead of taking a lock.
                System.EventHandler<GetSessionDetailCookieDataCompletedEventArgs> inValue = this.cm;
                System.EventHandler<GetSessionDetailCookieDataCompletedEventArgs> comparandValue;
                do {
                    comparandValue = inValue;
                    // Combine returns a new delegate and leaves the snapshot untouched. If value
                    // is null, the result is the snapshot itself. If the snapshot is null, the
                    // result is just value. Adding the same handler twice keeps both entries, so
                    // it will be invoked twice.
                    System.EventHandler<GetSessionDetailCookieDataCompletedEventArgs> newValue = ((System.EventHandler<GetSessionDetailCookieDataCompletedEventArgs>)(System.Delegate.Combine(comparandValue, value)));
                    // CompareExchange writes newValue only when the field still equals
                    // comparandValue. It always returns the field's value from just before the
                    // attempt. For example, with handlers A and B registered, one thread adds C
                    // while another removes A. One exchange succeeds, and the other sees a return
                    // value that differs from its comparand, so it loops and rebuilds from the
                    // fresh list. The result is either A,B,C minus A or A,B minus A plus C, but
                    // never a lost update.
                    inValue = System.Threading.Interlocked.CompareExchange(ref this.cm, newValue, comparandValue);
                } while ((inValue != comparandValue));
            }
            // Removal follows the same compare-and-swap retry as add, so an unsubscribe racing a
            // subscribe cannot undo it.
            remove {
                // Take a fresh snapshot here. Reusing an earlier one would make the first exchange
                // fail and cost one extra pass through the loop.
                System.EventHandler<GetSessionDetailCookieDataCompletedEventArgs> inValue = this.cm;
                System.EventHandler<GetSessionDetailCookieDataCompletedEventArgs> comparandValue;
                do {
                    comparandValue = inValue;
                    // Remove drops the last matching occurrence of value. If value was never
                    // added, the same delegate comes back and the exchange just rewrites the field
                    // with what it already holds. Removing the only handler yields null, so
                    // callers must null-check before raising.
                    System.EventHandler<GetSessionDetailCookieDataCompletedEventArgs> newValue = ((System.EventHandler<GetSessionDetailCookieDataCompletedEventArgs>)(System.Delegate.Remove(comparandValue, value)));
                    // On contention the returned value becomes the next comparand. The loop ends
                    // only after a pass in which nothing else wrote to the field.
                    inValue = System.Threading.Interlocked.CompareExchange(ref this.cm, newValue, comparandValue);
                } while ((inValue != comparandValue));
            }
        }
        
        /// <remarks/>
        public event System.EventHandler<UploadScreenConnectSessionIDCompletedEventArgs> UploadScreenConnectSessionIDCompleted {
            // The add and remove accessors use the same retry loop as above, and subscribe and
            // unsubscribe can be called from any thread without locking.
            add {
                System.EventHandler<UploadScreenConnectSessionIDCompletedEventArgs> inValue = this.cn;
                System.EventHandler<UploadScreenConnectSessionIDCompletedEventArgs> comparandValue;
                do {
                    comparandValue = inValue;
                    System.EventHandler<UploadScreenConnectSessionIDCompletedEventArgs> newValue = ((System.EventHandler<UploadScreenConnectSessionIDCompletedEventArgs>)(System.Delegate.Combine(comparandValue, value)));
                    // If another thread wins the exchange, this pass is discarded and Combine is
                    // redone against the value the exchange returned.
                    inValue = System.Threading.Interlocked.CompareExchange(ref this.cn, newValue, comparandValue);
                } while ((inValue != comparandValue));
            }
            // Unsubscribing a handler that is not in the list leaves the list unchanged and does
            // not throw.
            remove {
                System.EventHandler<UploadScreenConnectSessionIDCompletedEventArgs> inValue = this.cn;
                System.EventHandler<UploadScreenConnectSessionIDCompletedEventArgs> comparandValue;
                do {
                    comparandValue = inValue;
                    System.EventHandler<UploadScreenConnectSessionIDCompletedEventArgs> newValue = ((System.EventHandler<UploadScreenConnectSessionIDCompletedEventArgs>)(System.Delegate.Remove(comparandValue, value)));
                    // The loop exits only when this exchange replaced the exact snapshot it
                    // started from.
                    inValue = System.Threading.Interlocked.CompareExchange(ref this.cn, newValue, comparandValue);
                } while ((inValue != comparandValue));
            }
        }
        
        /// <remarks/>
        public event System.EventHandler<UploadComputerNameCompletedEventArgs> UploadComputerNameCompleted {
            // Handlers are added and removed by compare-and-swap, the same pattern used for the
            // other events.
            add {
                System.EventHandler<UploadComputerNameCompletedEventArgs> inValue = this.co;
                System.EventHandler<UploadComputerNameCompletedEventArgs> comparandValue;
                do {
                    comparandValue = inValue;
                    System.EventHandler<UploadComputerNameCompletedEventArgs> newValue = ((System.EventHandler<UploadComputerNameCompletedEventArgs>)(System.Delegate.Combine(comparandValue, value)));
                    // The result of Combine is published only if the field still holds
                    // comparandValue. Otherwise the loop retries with the current value.
                    inValue = System.Threading.Interlocked.CompareExchange(ref this.co, newValue, comparandValue);
                } while ((inValue != comparandValue));
            }
            // Removing the last handler leaves the field null.
            remove {
                System.EventHandler<UploadComputerNameCompletedEventArgs> inValue = this.co;
                System.EventHandler<UploadComputerNameCompletedEventArgs> comparandValue;
                do {
                    comparandValue = inValue;
                    System.EventHandler<UploadComputerNameCompletedEventArgs> newValue = ((System.EventHandler<UploadComputerNameCompletedEventArgs>)(System.Delegate.Remove(comparandValue, value)));
                    // A failed exchange means a concurrent change. That change is kept, and this
                    // removal is applied on top of it in the next pass.
                    inValue = System.Threading.Interlocked.CompareExchange(ref this.co, newValue, comparandValue);
                } while ((inValue != comparandValue));
            }
        }
        
        /// <remarks/>
        public event System.EventHandler<GetBondsCompletedEventArgs> GetBondsCompleted {
            // Subscribing twice with the same handler gives two invocations per completion. Each
            // remove takes away one occurrence.
            add {
                System.EventHandler<GetBondsCompletedEventArgs> inValue = this.cp;
                System.EventHandler<GetBondsCompletedEventArgs> comparandValue;
                do {
                    comparandValue = inValue;
                    System.EventHandler<GetBondsCompletedEventArgs> newValue = ((System.EventHandler<GetBondsCompletedEventArgs>)(System.Delegate.Combine(comparandValue, value)));
                    // The exchange succeeds only against an unchanged field, so a subscription
                    // added concurrently is not overwritten.
                    inValue = System.Threading.Interlocked.CompareExchange(ref this.cp, newValue, comparandValue);
                } while ((inValue != comparandValue));
            }
            // Removal is lock-free and retries until its snapshot matches the field at the moment
            // of the exchange.
            remove {
                System.EventHandler<GetBondsCompletedEventArgs> inValue = this.cp;
                System.EventHandler<GetBondsCompletedEventArgs> comparandValue;
                do {
                    comparandValue = inValue;
                    System.EventHandler<GetBondsCompletedEventArgs> newValue = ((System.EventHandler<GetBondsCompletedEventArgs>)(System.Delegate.Remove(comparandValue, value)));
                    // If inValue differs from the comparand, another thread changed the list, and
                    // Remove is repeated on the newer list.
                    inValue = System.Threading.Interlocked.CompareExchange(ref this.cp, newValue, comparandValue);
                } while ((inValue != comparandValue));
            }
        }
        
        /// <remarks/>
        public event System.EventHandler<GetResidentChargesCompletedEventArgs> GetResidentChargesCompleted {
            // The accessors use the same compare-and-swap loop. No lock object is needed, because
            // each delegate list is replaced whole and never modified in place.
            add {
                System.EventHandler<GetResidentChargesCompletedEventArgs> inValue = this.cq;
                System.EventHandler<GetResidentChargesCompletedEventArgs> comparandValue;
                do {
                    comparandValue = inValue;
                    System.EventHandler<GetResidentChargesCompletedEventArgs> newValue = ((System.EventHandler<GetResidentChargesCompletedEventArgs>)(System.Delegate.Combine(comparandValue, value)));
                    // Publish only if the snapshot is still current. A mismatch sends the loop
                    // around again.
                    inValue = System.Threading.Interlocked.CompareExchange(ref this.cq, newValue, comparandValue);
                } while ((inValue != comparandValue));
            }
            // Removing a handler that was never registered is a no-op.
            remove {
                System.EventHandler<GetResidentChargesCompletedEventArgs> inValue = this.cq;
                System.EventHandler<GetResidentChargesCompletedEventArgs> comparandValue;
                do {
                    comparandValue = inValue;
                    System.EventHandler<GetResidentChargesCompletedEventArgs> newValue = ((System.EventHandler<GetResidentChargesCompletedEventArgs>)(System.Delegate.Remove(comparandValue, value)));
                    // The loop terminates once this thread's exchange wins against an unchanged
                    // field.
                    inValue = System.Threading.Interlocked.CompareExchange(ref this.cq, newValue, comparandValue);
                } while ((inValue != comparandValue));
            }
        }
        
        /// <remarks/>
        public event System.EventHandler<CheckEmailRestrictonsCompletedEventArgs> CheckEmailRestrictonsCompleted {
            // Event registration here is thread-safe through the retry loop, in the same way as
            // the other completion events.
            add {
                System.EventHandler<CheckEmailRestrictonsCompletedEventArgs> inValue = this.cr;
                System.EventHandler<CheckEmailRestrictonsCompletedEventArgs> comparandValue;
                do {
                    comparandValue = inValue;
                    System.EventHandler<CheckEmailRestrictonsCompletedEventArgs> newValue = ((System.EventHandler<CheckEmailRestrictonsCompletedEventArgs>)(System.Delegate.Combine(comparandValue, value)));
                    // The value returned by the exchange feeds the next iteration, so every retry
                    // starts from the latest published list.
                    inValue = System.Threading.Interlocked.CompareExchange(ref this.cr, newValue, comparandValue);
                } while ((inValue != comparandValue));
            }
            // When the final handler is removed the field becomes null.
            remove {
                System.EventHandler<CheckEmailRestrictonsCompletedEventArgs> inValue = this.cr;
                System.EventHandler<CheckEmailRestrictonsCompletedEventArgs> comparandValue;
                do {
                    comparandValue = inValue;
                    System.EventHandler<CheckEmailRestrictonsCompletedEventArgs> newValue = ((System.EventHandler<CheckEmailRestrictonsCompletedEventArgs>)(System.Delegate.Remove(comparandValue, value)));
                    // Concurrent removals of different handlers both take effect, because each one
                    // retries after a collision.
                    inValue = System.Threading.Interlocked.CompareExchange(ref this.cr, newValue, comparandValue);
                } while ((inValue != comparandValue));
            }
        }
        
        /// <remarks/>
        public event System.EventHandler<SendIndigentChoiceCompletedEventArgs> SendIndigentChoiceCompleted {
            // Add and remove replace the whole delegate atomically, so a handler list being
            // invoked is never seen half-built.
            add {
                System.EventHandler<SendIndigentChoiceCompletedEventArgs> inValue = this.cs;
                System.EventHandler<SendIndigentChoiceCompletedEventArgs> comparandValue;
                do {
                    comparandValue = inValue;
                    System.EventHandler<SendIndigentChoiceCompletedEventArgs> newValue = ((System.EventHandler<SendIndigentChoiceCompletedEventArgs>)(System.Delegate.Combine(comparandValue, value)));
                    // If a concurrent add or remove changed the field, this Combine result is
                    // dropped and rebuilt.
                    inValue = System.Threading.Interlocked.CompareExchange(ref this.cs, newValue, comparandValue);
                } while ((inValue != comparandValue));
            }
            // Unsubscribing uses the same compare-and-swap pattern. Passing a null value leaves
            // the list as it is.
            remove {
                System.EventHandler<SendIndigentChoiceCompletedEventArgs> inValue = this.cs;
                System.EventHandler<SendIndigentChoiceCompletedEventArgs> comparandValue;
                do {
                    comparandValue = inValue;
                    System.EventHandler<SendIndigentChoiceCompletedEventArgs> newValue = ((System.EventHandler<SendIndigentChoiceCompletedEventArgs>)(System.Delegate.Remove(comparandValue, value)));
                    // The loop repeats until the exchange confirms that the field still held
                    // comparandValue.
                    inValue = System.Threading.Interlocked.CompareExchange(ref this.cs, newValue, comparandValue);
                } while ((inValue != comparandValue));
            }
        }
        
        /// <remarks/>
        public event System.EventHandler<RefreshDiscountedEmailsCompletedEventArgs> RefreshDiscountedEmailsCompleted {
            // The lock-free accessors follow the same rules as the other events: duplicates are
            // kept, and an empty list is null.
            add {
                System.EventHandler<RefreshDiscountedEmailsCompletedEventArgs> inValue = this.ct;
                System.EventHandler<RefreshDiscountedEmailsCompletedEventArgs> comparandValue;
                do {
                    comparandValue = inValue;
                    System.EventHandler<RefreshDiscountedEmailsCompletedEventArgs> newValue = ((System.EventHandler<RefreshDiscountedEmailsCompletedEventArgs>)(System.Delegate.Combine(comparandValue, value)));
                    // The write is conditional. Losing the race costs only another Combine against
                    // the newer list.
                    inValue = System.Threading.Interlocked.CompareExchange(ref this.ct, newValue, comparandValue);
                } while ((inValue != comparandValue));
            }
            // Removal drops one occurrence per call, the last one registered.
            remove {
                System.EventHandler<RefreshDiscountedEmailsCompletedEventArgs> inValue = this.ct;
                System.EventHandler<RefreshDiscountedEmailsCompletedEventArgs> comparandValue;
                do {
                    comparandValue = inValue;
                    System.EventHandler<RefreshDiscountedEmailsCompletedEventArgs> newValue = ((System.EventHandler<RefreshDiscountedEmailsCompletedEventArgs>)(System.Delegate.Remove(comparandValue, value)));
                    // This exchange returns the value it found, which the while test compares with
                    // the snapshot.
                    inValue = System.Threading.Interlocked.CompareExchange(ref this.ct, newValue, comparandValue);
                } while ((inValue != comparandValue));
            }
        }
        
        /// <remarks/>
        public event System.EventHandler<SetTabletIDCompletedEventArgs> SetTabletIDCompleted {
            // Subscribers are stored in an immutable delegate that is swapped atomically on every
            // change.
            add {
                System.EventHandler<SetTabletIDCompletedEventArgs> inValue = this.cu;
                System.EventHandler<SetTabletIDCompletedEventArgs> comparandValue;
                do {
                    comparandValue = inValue;
                    System.EventHandler<SetTabletIDCompletedEventArgs> newValue = ((System.EventHandler<SetTabletIDCompletedEventArgs>)(System.Delegate.Combine(comparandValue, value)));
                    // A mismatch between the returned value and the snapshot means another thread
                    // got in first, and this pass is retried.
                    inValue = System.Threading.Interlocked.CompareExchange(ref this.cu, newValue, comparandValue);
                } while ((inValue != comparandValue));
            }
            // Removing a handler that was not subscribed changes nothing.
            remove {
                System.EventHandler<SetTabletIDCompletedEventArgs> inValue = this.cu;
                System.EventHandler<SetTabletIDCompletedEventArgs> comparandValue;
                do {
                    comparandValue = inValue;
                    System.EventHandler<SetTabletIDCompletedEventArgs> newValue = ((System.EventHandler<SetTabletIDCompletedEventArgs>)(System.Delegate.Remove(comparandValue, value)));
                    // After the last handler is removed the stored value is null.
                    inValue = System.Threading.Interlocked.CompareExchange(ref this.cu, newValue, comparandValue);
                } while ((inValue != comparandValue));
            }
        }
        
        /// <remarks/>
        public event System.EventHandler<GetTabletIDFromIdentifyingStationCompletedEventArgs> GetTabletIDFromIdentifyingStationCompleted {
            // The add and remove accessors use the same compare-and-swap loop as the events above.
            add {
                System.EventHandler<GetTabletIDFromIdentifyingStationCompletedEventArgs> inValue = this.cv;
                System.EventHandler<GetTabletIDFromIdentifyingStationCompletedEventArgs> comparandValue;
                do {
                    comparandValue = inValue;
                    System.EventHandler<GetTabletIDFromIdentifyingStationCompletedEventArgs> newValue = ((System.EventHandler<GetTabletIDFromIdentifyingStationCompletedEventArgs>)(System.Delegate.Combine(comparandValue, value)));
                    // Only an unchanged field is overwritten, so concurrent subscriptions are
                    // never lost.
                    inValue = System.Threading.Interlocked.CompareExchange(ref this.cv, newValue, comparandValue);
                } while ((inValue != comparandValue));
            }
            // Removal retries on contention, just as add does.
            remove {
                System.EventHandler<GetTabletIDFromIdentifyingStationCompletedEventArgs> inValue = this.cv;
                System.EventHandler<GetTabletIDFromIdentifyingStationCompletedEventArgs> comparandValue;
                do {
                    comparandValue = inValue;
                    System.EventHandler<GetTabletIDFromIdentifyingStationCompletedEventArgs> newValue = ((System.EventHandler<GetTabletIDFromIdentifyingStationCompletedEventArgs>)(System.Delegate.Remove(comparandValue, value)));
                    // The loop continues while some other thread keeps changing the list between
                    // read and write.
                    inValue = System.Threading.Interlocked.CompareExchange(ref this.cv, newValue, comparandValue);
                } while ((inValue != comparandValue));
            }
        }
        
        /// <remarks/>
        public event System.EventHandler<GetCalendarEventsListCompletedEventArgs> GetCalendarEventsListCompleted {
            // Handler registration is lock-free and atomic per change.
            add {
                System.EventHandler<GetCalendarEventsListCompletedEventArgs> inValue = this.cw;
                System.EventHandler<GetCalendarEventsListCompletedEventArgs> comparandValue;
                do {
                    comparandValue = inValue;
                    System.EventHandler<GetCalendarEventsListCompletedEventArgs> newValue = ((System.EventHandler<GetCalendarEventsListCompletedEventArgs>)(System.Delegate.Combine(comparandValue, value)));
                    // On a lost race the returned current value becomes the base for the next
                    // Combine.
                    inValue = System.Threading.Interlocked.CompareExchange(ref this.cw, newValue, comparandValue);
                } while ((inValue != comparandValue));
            }
            // An unmatched handler leaves the list unchanged, and removing the only handler leaves
            // null.
            remove {
                System.EventHandler<GetCalendarEventsListCompletedEventArgs> inValue = this.cw;
                System.EventHandler<GetCalendarEventsListCompletedEventArgs> comparandValue;
                do {
                    comparandValue = inValue;
                    System.EventHandler<GetCalendarEventsListCompletedEventArgs> newValue = ((System.EventHandler<GetCalendarEventsListCompletedEventArgs>)(System.Delegate.Remove(comparandValue, value)));
                    // The exchange publishes the shortened list only if nothing changed since the
                    // snapshot.
                    inValue = System.Threading.Interlocked.CompareExchange(ref this.cw, newValue, comparandValue);
                } while ((inValue != comparandValue));
            }
        }
        
        /// <remarks/>
        public event System.EventHandler<MarkVersionedTermsAgreedToCompletedEventArgs> MarkVersionedTermsAgreedToCompleted {
            // The same immutable-delegate swap is used here, and duplicate subscriptions stay
            // duplicated.
            add {
                System.EventHandler<MarkVersionedTermsAgreedToCompletedEventArgs> inValue = this.cx;
                System.EventHandler<MarkVersionedTermsAgreedToCompletedEventArgs> comparandValue;
                do {
                    comparandValue = inValue;
                    System.EventHandler<MarkVersionedTermsAgreedToCompletedEventArgs> newValue = ((System.EventHandler<MarkVersionedTermsAgreedToCompletedEventArgs>)(System.Delegate.Combine(comparandValue, value)));
                    // The conditional write guards against overwriting a concurrent add or remove.
                    inValue = System.Threading.Interlocked.CompareExchange(ref this.cx, newValue, comparandValue);
                } while ((inValue != comparandValue));
            }
            // Removal takes out the last matching occurrence, retrying under contention.
            remove {
                System.EventHandler<MarkVersionedTermsAgreedToCompletedEventArgs> inValue = this.cx;
                System.EventHandler<MarkVersionedTermsAgreedToCompletedEventArgs> comparandValue;
                do {
                    comparandValue = inValue;
                    System.EventHandler<MarkVersionedTermsAgreedToCompletedEventArgs> newValue = ((System.EventHandler<MarkVersionedTermsAgreedToCompletedEventArgs>)(System.Delegate.Remove(comparandValue, value)));
                    // The loop ends once the field matched the snapshot at the time of the
                    // exchange.
                    inValue = System.Threading.Interlocked.CompareExchange(ref this.cx, newValue, comparandValue);
                } while ((inValue != comparandValue));
            }
        }
        
        /// <remarks/>
        public event System.EventHandler<CreateAdminNotificationCompletedEventArgs> CreateAdminNotificationCompleted {
            // The accessors are thread-safe without locks, following the compare-and-swap pattern
            // used throughout.
            add {
                System.EventHandler<CreateAdminNotificationCompletedEventArgs> inValue = this.cy;
                System.EventHandler<CreateAdminNotificationCompletedEventArgs> comparandValue;
                do {
                    comparandValue = inValue;
                    System.EventHandler<CreateAdminNotificationCompletedEventArgs> newValue = ((System.EventHandler<CreateAdminNotificationCompletedEventArgs>)(System.Delegate.Combine(comparandValue, value)));
                    // A failed exchange is harmless, because the loop redoes Combine on the
                    // current list.
                    inValue = System.Threading.Interlocked.CompareExchange(ref this.cy, newValue, comparandValue);
                } while ((inValue != comparandValue));
            }
            // Unsubscribing twice after one subscribe removes it once, and the second call changes
            // nothing.
            remove {
                System.EventHandler<CreateAdminNotificationCompletedEventArgs> inValue = this.cy;
                System.EventHandler<CreateAdminNotificationCompletedEventArgs> comparandValue;
                do {
                    comparandValue = inValue;
                    System.EventHandler<CreateAdminNotificationCompletedEventArgs> newValue = ((System.EventHandler<CreateAdminNotificationCompletedEventArgs>)(System.Delegate.Remove(comparandValue, value)));
                    // The field is left null when no handlers remain.
                    inValue = System.Threading.Interlocked.CompareExchange(ref this.cy, newValue, comparandValue);
                } while ((inValue != comparandValue));
            }
        }
        
        /// <remarks/>
        public event System.EventHandler<LogLowBatteryCallCompletedEventArgs> LogLowBatteryCallCompleted {
            // Registration swaps the whole delegate atomically.
            add {
                System.EventHandler<LogLowBatteryCallCompletedEventArgs> inValue = this.cz;
                System.EventHandler<LogLowBatteryCallCompletedEventArgs> comparandValue;
                do {
                    comparandValue = inValue;
                    System.EventHandler<LogLowBatteryCallCompletedEventArgs> newValue = ((System.EventHandler<LogLowBatteryCallCompletedEventArgs>)(System.Delegate.Combine(comparandValue, value)));
                    // The value is published only against an unchanged snapshot, otherwise it is
                    // retried.
                    inValue = System.Threading.Interlocked.CompareExchange(ref this.cz, newValue, comparandValue);
                } while ((inValue != comparandValue));
            }
            // Removal of an absent handler is a no-op.
            remove {
                System.EventHandler<LogLowBatteryCallCompletedEventArgs> inValue = this.cz;
                System.EventHandler<LogLowBatteryCallCompletedEventArgs> comparandValue;
                do {
                    comparandValue = inValue;
                    System.EventHandler<LogLowBatteryCallCompletedEventArgs> newValue = ((System.EventHandler<LogLowBatteryCallCompletedEventArgs>)(System.Delegate.Remove(comparandValue, value)));
                    // Contention causes another pass from the value this call returned.
                    inValue = System.Threading.Interlocked.CompareExchange(ref this.cz, newValue, comparandValue);
                } while ((inValue != comparandValue));
            }
        }
        
        /// <remarks/>
        public event System.EventHandler<LogCallAfterWarningCompletedEventArgs> LogCallAfterWarningCompleted {
            // The same lock-free add and remove loop is used here.
            add {
                System.EventHandler<LogCallAfterWarningCompletedEventArgs> inValue = this.da;
                System.EventHandler<LogCallAfterWarningCompletedEventArgs> comparandValue;
                do {
                    comparandValue = inValue;
                    System.EventHandler<LogCallAfterWarningCompletedEventArgs> newValue = ((System.EventHandler<LogCallAfterWarningCompletedEventArgs>)(System.Delegate.Combine(comparandValue, value)));
                    // A concurrent change makes the comparison fail, and Combine is repeated on
                    // the fresh list.
                    inValue = System.Threading.Interlocked.CompareExchange(ref this.da, newValue, comparandValue);
                } while ((inValue != comparandValue));
            }
            // Removing the last handler leaves null, so raisers must check before invoking.
            remove {
                System.EventHandler<LogCallAfterWarningCompletedEventArgs> inValue = this.da;
                System.EventHandler<LogCallAfterWarningCompletedEventArgs> comparandValue;
                do {
                    comparandValue = inValue;
                    System.EventHandler<LogCallAfterWarningCompletedEventArgs> newValue = ((System.EventHandler<LogCallAfterWarningCompletedEventArgs>)(System.Delegate.Remove(comparandValue, value)));
                    // The loop exits only when this thread's write actually landed.
                    inValue = System.Threading.Interlocked.CompareExchange(ref this.da, newValue, comparandValue);
                } while ((inValue != comparandValue));
            }
        }
        
        /// <remarks/>
        public event System.EventHandler<GetActiveCallCompletedEventArgs> GetActiveCallCompleted {
            // Handlers are kept in an immutable delegate that is replaced by compare-and-swap.
            add {
                System.EventHandler<GetActiveCallCompletedEventArgs> inValue = this.db;
                System.EventHandler<GetActiveCallCompletedEventArgs> comparandValue;
                do {
                    comparandValue = inValue;
                    System.EventHandler<GetActiveCallCompletedEventArgs> newValue = ((System.EventHandler<GetActiveCallCompletedEventArgs>)(System.Delegate.Combine(comparandValue, value)));
                    // The exchange does not overwrite a list changed by another thread. It retries
                    // instead.
                    inValue = System.Threading.Interlocked.CompareExchange(ref this.db, newValue, comparandValue);
                } while ((inValue != comparandValue));
            }
            // Each remove drops one matching occurrence, or nothing if the handler is absent.
            remove {
                System.EventHandler<GetActiveCallCompletedEventArgs> inValue = this.db;
                System.EventHandler<GetActiveCallCompletedEventArgs> comparandValue;
                do {
                    comparandValue = inValue;
                    System.EventHandler<GetActiveCallCompletedEventArgs> newValue = ((System.EventHandler<GetActiveCallCompletedEventArgs>)(System.Delegate.Remove(comparandValue, value)));
                    // The loop ends when the snapshot still matches at the moment of the exchange.
                    inValue = System.Threading.Interlocked.CompareExchange(ref this.db, newValue, comparandValue);
                } while ((inValue != comparandValue));
            }
        }
        
        /// <remarks/>
        public event System.EventHandler<GetRadioGenresCompletedEventArgs> GetRadioGenresCompleted {
            // Subscribe and unsubscribe are atomic and lock-free, as with the other events.
            add {
                System.EventHandler<GetRadioGenresCompletedEventArgs> inValue = this.dc;
                System.EventHandler<GetRadioGenresCompletedEventArgs> comparandValue;
                do {
                    comparandValue = inValue;
                    System.EventHandler<GetRadioGenresCompletedEventArgs> newValue = ((System.EventHandler<GetRadioGenresCompletedEventArgs>)(System.Delegate.Combine(comparandValue, value)));
                    // A lost race leads to another Combine against the returned current list.
                    inValue = System.Threading.Interlocked.CompareExchange(ref this.dc, newValue, comparandValue);
                } while ((inValue != comparandValue));
            }
            // Removing the final handler stores null.
            remove {
                System.EventHandler<GetRadioGenresCompletedEventArgs> inValue = this.dc;
                System.EventHandler<GetRadioGenresCompletedEventArgs> comparandValue;
                do {
                    comparandValue = inValue;
                    System.EventHandler<GetRadioGenresCompletedEventArgs> newValue = ((System.EventHandler<GetRadioGenresCompletedEventArgs>)(System.Delegate.Remove(comparandValue, value)));
                    // The removal is retried until it applies to an unchanged list.
                    inValue = System.Threading.Interlocked.CompareExchange(ref this.dc, newValue, comparandValue);
                } while ((inValue != comparandValue));
            }
        }
        
        /// <remarks/>
        public event System.EventHandler<GetRadioSubGenresCompletedEventArgs> GetRadioSubGenresCompleted {
            // The same compare-and-swap accessors are used, and a handler added twice runs twice.
            add {
                System.EventHandler<GetRadioSubGenresCompletedEventArgs> inValue = this.dd;
                System.EventHandler<GetRadioSubGenresCompletedEventArgs> comparandValue;
                do {
                    comparandValue = inValue;
                    System.EventHandler<GetRadioSubGenresCompletedEventArgs> newValue = ((System.EventHandler<GetRadioSubGenresCompletedEventArgs>)(System.Delegate.Combine(comparandValue, value)));
                    // The write is conditional on the field still equalling the snapshot.
                    inValue = System.Threading.Interlocked.CompareExchange(ref this.dd, newValue, comparandValue);
                } while ((inValue != comparandValue));
            }
            // Removing an unregistered handler leaves the list intact.
            remove {
                System.EventHandler<GetRadioSubGenresCompletedEventArgs> inValue = this.dd;
                System.EventHandler<GetRadioSubGenresCompletedEventArgs> comparandValue;
                do {
                    comparandValue = inValue;
                    System.EventHandler<GetRadioSubGenresCompletedEventArgs> newValue = ((System.EventHandler<GetRadioSubGenresCompletedEventArgs>)(System.Delegate.Remove(comparandValue, value)));
                    // If another thread changed the field, this pass is discarded and the loop
                    // repeats.
                    inValue = System.Threading.Interlocked.CompareExchange(ref this.dd, newValue, comparandValue);
                } while ((inValue != comparandValue));
            }
        }
        
        /// <remarks/>
        public event System.EventHandler<CreateCallCompletedEventArgs> CreateCallCompleted {
            // Registration is lock-free and each change replaces the delegate whole.
            add {
                System.EventHandler<CreateCallCompletedEventArgs> inValue = this.de;
                System.EventHandler<CreateCallCompletedEventArgs> comparandValue;
                do {
                    comparandValue = inValue;
                    System.EventHandler<CreateCallCompletedEventArgs> newValue = ((System.EventHandler<CreateCallCompletedEventArgs>)(System.Delegate.Combine(comparandValue, value)));
                    // A concurrent add or remove is kept, because a mismatch triggers a retry
                    // rather than an overwrite.
                    inValue = System.Threading.Interlocked.CompareExchange(ref this.de, newValue, comparandValue);
                } while ((inValue != comparandValue));
            }
            // Removal drops the last matching occurrence, and the field becomes null when the list
            // empties.
            remove {
                System.EventHandler<CreateCallCompletedEventArgs> inValue = this.de;
                System.EventHandler<CreateCallCompletedEventArgs> comparandValue;
                do {
                    comparandValue = inValue;
                    System.EventHandler<CreateCallCompletedEventArgs> newValue = ((System.EventHandler<CreateCallCompletedEventArgs>)(System.Delegate.Remove(comparandValue, value)));
                    // The loop terminates after a successful exchange against the snapshot.
                    inValue = System.Threading.Interlocked.CompareExchange(ref this.de, newValue, comparandValue);
                } while ((inValue != comparandValue));
            }
        }
        
        /// <remarks/>
        public event System.EventHandler<IsCallEndedCompletedEventArgs> IsCallEndedCompleted {
            // The same atomic add and remove pattern is used as for the other completion events.
            add {
                System.EventHandler<IsCallEndedCompletedEventArgs> inValue = this.df;
                System.EventHandler<IsCallEndedCompletedEventArgs> comparandValue;
                do {
                    comparandValue = inValue;
                    System.EventHandler<IsCallEndedCompletedEventArgs> newValue = ((System.EventHandler<IsCallEndedCompletedEventArgs>)(System.Delegate.Combine(comparandValue, value)));
                    // The returned value is the field before the attempt, and any difference from
                    // the comparand forces another pass.
                    inValue = System.Threading.Interlocked.CompareExchange(ref this.df, newValue, comparandValue);
                } while ((inValue != comparandValue));
            }
            // Unsubscribing something never subscribed is a no-op.
            remove {
                System.EventHandler<IsCallEndedCompletedEventArgs> inValue = this.df;
                System.EventHandler<IsCallEndedCompletedEventArgs> comparandValue;
                do {
                    comparandValue = inValue;
                    System.EventHandler<IsCallEndedCompletedEventArgs> newValue = ((System.EventHandler<IsCallEndedCompletedEventArgs>)(System.Delegate.Remove(comparandValue, value)));
                    // The loop retries until the shortened list is published over an unchanged
                    // field.
                    inValue = System.Threading.Interlocked.CompareExchange(ref this.df, newValue, comparandValue);
                } while ((inValue != comparandValue));
            }
        }
        
        /// <remarks/>
        public event System.EventHandler<IsCallAnsweredCompletedEventArgs> IsCallAnsweredCompleted {
            // Handler lists are immutable and swapped by compare-and-swap, so no lock is needed.
            add {
                System.EventHandler<IsCallAnsweredCompletedEventArgs> inValue = this.dg;
                System.EventHandler<IsCallAnsweredCompletedEventArgs> comparandValue;
                do {
                    comparandValue = inValue;
                    System.EventHandler<IsCallAnsweredCompletedEventArgs> newValue = ((System.EventHandler<IsCallAnsweredCompletedEventArgs>)(System.Delegate.Combine(comparandValue, value)));
                    // The new list is written only if the snapshot is still current.
                    inValue = System.Threading.Interlocked.CompareExchange(ref this.dg, newValue, comparandValue);
                } while ((inValue != comparandValue));
            }
            // Removing the only handler leaves null.
            remove {
                System.EventHandler<IsCallAnsweredCompletedEventArgs> inValue = this.dg;
                System.EventHandler<IsCallAnsweredCompletedEventArgs> comparandValue;
                do {
                    comparandValue = inValue;
                    System.EventHandler<IsCallAnsweredCompletedEventArgs> newValue = ((System.EventHandler<IsCallAnsweredCompletedEventArgs>)(System.Delegate.Remove(comparandValue, value)));
                    // Contention causes another Remove pass against the latest list.
                    inValue = System.Threading.Interlocked.CompareExchange(ref this.dg, newValue, comparandValue);
                } while ((inValue != comparandValue));
            }
        }
        
        /// <remarks/>
        public event System.EventHandler<GetCallToAnswerCompletedEventArgs> GetCallToAnswerCompleted {
            // The lock-free accessors follow the same rules here: duplicates are kept and an empty
            // list is null.
            add {
                System.EventHandler<GetCallToAnswerCompletedEventArgs> inValue = this.dh;
                System.EventHandler<GetCallToAnswerCompletedEventArgs> comparandValue;
                do {
                    comparandValue = inValue;
                    System.EventHandler<GetCallToAnswerCompletedEventArgs> newValue = ((System.EventHandler<GetCallToAnswerCompletedEventArgs>)(System.Delegate.Combine(comparandValue, value)));
                    // A failed exchange means another thread changed the list, so Combine is
                    // repeated on its result.
                    inValue = System.Threading.Interlocked.CompareExchange(ref this.dh, newValue, comparandValue);
                } while ((inValue != comparandValue));
            }
            // Each remove takes out one occurrence, and an unmatched handler changes nothing.
            remove {
                System.EventHandler<GetCallToAnswerCompletedEventArgs> inValue = this.dh;
                System.EventHandler<GetCallToAnswerCompletedEventArgs> comparandValue;
                do {
                    comparandValue = inValue;
                    System.EventHandler<GetCallToAnswerCompletedEventArgs> newValue = ((System.EventHandler<GetCallToAnswerCompletedEventArgs>)(System.Delegate.Remove(comparandValue, value)));
                    // The loop exits only once this exchange replaced the exact snapshot it read.
                    inValue = System.Threading.Interlocked.CompareExchange(ref this.dh, newValue, comparandValue);
                } while ((inValue != comparandValue));
            }
        }
    }
}
